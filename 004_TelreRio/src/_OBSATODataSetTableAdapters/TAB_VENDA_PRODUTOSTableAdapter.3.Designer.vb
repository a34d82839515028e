Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDA_PRODUTOSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodigoBarrasProd As String, ByVal ProdutoProd As String, ByVal UNProd As String, ByVal QuantidadeProd As Global.System.Nullable(Of Decimal), ByVal PrecoUntProd As Global.System.Nullable(Of Decimal), ByVal PrecoTotalProd As Global.System.Nullable(Of Decimal), ByVal VendedorProd As String, ByVal MarcaProd As String, ByVal CorProd As String, ByVal DescontoProd As Global.System.Nullable(Of Decimal), ByVal TamanhoProd As String, ByVal PesoProd As String, ByVal LocalizacaoProd As String, ByVal QuantVarejoProd As Global.System.Nullable(Of Double), ByVal QuantDepositoProd As Global.System.Nullable(Of Double), ByVal DataProd As Global.System.Nullable(Of Date), ByVal DescPercentualItemProd As Global.System.Nullable(Of Double), ByVal TipoDeQuantidadeProd As String, ByVal CasasDecimaisProd As Global.System.Nullable(Of Integer), ByVal AliquotaProd As Global.System.Nullable(Of Double), ByVal TributosProd As Global.System.Nullable(Of Decimal), ByVal ImpostosProd As Global.System.Nullable(Of Decimal), ByVal CaixaProd As String, ByVal FormaPagProd As String, ByVal UsuarioProd As String, ByVal TipoPrazoProd As String, ByVal StatusProd As String, ByVal DataCancelProd As Global.System.Nullable(Of Date), ByVal TipoVendaProd As String, ByVal nItemProd As Global.System.Nullable(Of Integer), ByVal CodCliProd As String, ByVal PreSaldoProd As Global.System.Nullable(Of Double), ByVal QtdAtualEstoqueProd As Global.System.Nullable(Of Decimal), ByVal VolumesVendaProd As Global.System.Nullable(Of Double), ByVal PedidoVendaProduto As Global.System.Nullable(Of Integer), ByVal ValorLiquidoProd As Global.System.Nullable(Of Decimal), ByVal CustoMedioEstoqueProd As Global.System.Nullable(Of Decimal), ByVal MargemMediaLucroEstoqueProd As Global.System.Nullable(Of Decimal), ByVal ServicoVendaProd As String, ByVal LucroRealProd As Global.System.Nullable(Of Decimal), ByVal MargemLucroProd As Global.System.Nullable(Of Decimal), ByVal PrTotalCustoProd As Global.System.Nullable(Of Decimal), ByVal PrUnitCustoProd As Global.System.Nullable(Of Decimal), ByVal IdFornecedor As Global.System.Nullable(Of Integer), ByVal NomeFornecedorProd As String, ByVal GrupoProd As String, ByVal SubGrupoProd As String, ByVal FiscalProd As Global.System.Nullable(Of Boolean), ByVal CnpjProd As String) As Integer
            If (CodigoBarrasProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodigoBarrasProd,String)
            End If
            If (ProdutoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ProdutoProd,String)
            End If
            If (UNProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(UNProd,String)
            End If
            If (QuantidadeProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(QuantidadeProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PrecoUntProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PrecoUntProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PrecoTotalProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PrecoTotalProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (VendedorProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VendedorProd,String)
            End If
            If (MarcaProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MarcaProd,String)
            End If
            If (CorProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CorProd,String)
            End If
            If (DescontoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DescontoProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TamanhoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TamanhoProd,String)
            End If
            If (PesoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PesoProd,String)
            End If
            If (LocalizacaoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LocalizacaoProd,String)
            End If
            If (QuantVarejoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(QuantVarejoProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (QuantDepositoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(QuantDepositoProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DataProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DataProd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DescPercentualItemProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DescPercentualItemProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TipoDeQuantidadeProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TipoDeQuantidadeProd,String)
            End If
            If (CasasDecimaisProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CasasDecimaisProd.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AliquotaProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AliquotaProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TributosProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TributosProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ImpostosProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ImpostosProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CaixaProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CaixaProd,String)
            End If
            If (FormaPagProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FormaPagProd,String)
            End If
            If (UsuarioProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(UsuarioProd,String)
            End If
            If (TipoPrazoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(TipoPrazoProd,String)
            End If
            If (StatusProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(StatusProd,String)
            End If
            If (DataCancelProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DataCancelProd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TipoVendaProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TipoVendaProd,String)
            End If
            If (nItemProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(nItemProd.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CodCliProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CodCliProd,String)
            End If
            If (PreSaldoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PreSaldoProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (QtdAtualEstoqueProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(QtdAtualEstoqueProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (VolumesVendaProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(VolumesVendaProd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PedidoVendaProduto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PedidoVendaProduto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ValorLiquidoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ValorLiquidoProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CustoMedioEstoqueProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CustoMedioEstoqueProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MargemMediaLucroEstoqueProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MargemMediaLucroEstoqueProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ServicoVendaProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ServicoVendaProd,String)
            End If
            If (LucroRealProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LucroRealProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MargemLucroProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MargemLucroProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PrTotalCustoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PrTotalCustoProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PrUnitCustoProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PrUnitCustoProd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (IdFornecedor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(IdFornecedor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (NomeFornecedorProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(NomeFornecedorProd,String)
            End If
            If (GrupoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(GrupoProd,String)
            End If
            If (SubGrupoProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SubGrupoProd,String)
            End If
            If (FiscalProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FiscalProd.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (CnpjProd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CnpjProd,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
