Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ComputadorVenda As String, ByVal VendedorVenda As String, ByVal ItemVenda As Global.System.Nullable(Of Integer), ByVal DataVenda As Global.System.Nullable(Of Date), ByVal CodNomeCliVenda As String, ByVal NomeCliVenda As String, ByVal CPFCNPJVenda As String, ByVal EnderecoVenda As String, ByVal BairroVenda As String, ByVal CidadeVenda As String, ByVal UFVenda As String, ByVal TelefoneVenda As String, ByVal DocRGVenda As String, ByVal ObsVenda As String, ByVal TipoVenda As String, ByVal StatusVendaOrcPreVenda As String, ByVal HoraVenda As Global.System.Nullable(Of Global.System.TimeSpan), ByVal SubTotalVenda As Global.System.Nullable(Of Decimal), ByVal DescontoVenda As Global.System.Nullable(Of Decimal), ByVal AcrescimoVenda As Global.System.Nullable(Of Decimal), ByVal TotalComDescVenda As Global.System.Nullable(Of Decimal), ByVal AVistaVenda As Global.System.Nullable(Of Decimal), ByVal ValorPagoVenda As Global.System.Nullable(Of Decimal), ByVal APrazoVenda As Global.System.Nullable(Of Decimal), ByVal TrocoVenda As Global.System.Nullable(Of Decimal), ByVal ServicosVenda As Global.System.Nullable(Of Double), ByVal ContratoFichaVenda As String, ByVal AtendentesVenda As String, ByVal TributosVenda As Global.System.Nullable(Of Decimal), ByVal DescPercentualVenda As Global.System.Nullable(Of Decimal), ByVal CaixaVenda As String, ByVal UsuarioVenda As String, ByVal ParcelasVendas As Global.System.Nullable(Of Integer), ByVal FormasPagVenda As String, ByVal ImpostosVenda As Global.System.Nullable(Of Double), ByVal ImagemCliVenda() As Byte, ByVal PercComissaoVenda As Global.System.Nullable(Of Decimal), ByVal ValorComissaoVenda As Global.System.Nullable(Of Decimal), ByVal TipoDePrazoVenda As String, ByVal ID_ChaveNFeVenda As String, ByVal IndPagtoNFeVenda As String, ByVal ModNFeVenda As String, ByVal SerieNFeVenda As String, ByVal TipoAmbNFeVenda As String, ByVal ControleCaixa1Venda As Global.System.Nullable(Of Integer), ByVal ImageQrCodeNFCeVenda() As Byte, ByVal SeriePlacaVenda As String, ByVal EquipamentoVeiculoVenda As String, ByVal BloqueadaVenda As String, ByVal nProtNFeVenda As String, ByVal HoraFimVenda As Global.System.Nullable(Of Global.System.TimeSpan), ByVal ValorFormaPagVenda As Global.System.Nullable(Of Decimal), ByVal PercFormaPagVenda As Global.System.Nullable(Of Decimal), ByVal DocDescFormaPagVenda As String, ByVal CodMunCliVenda As String, ByVal SelecVenda As String, ByVal TentativaCupomVenda As String, ByVal CEPVenda As String, ByVal XmlVenda As String, ByVal VencimentosSegVenda As String, ByVal ComplVenda As String, ByVal CNPJVenda As String, ByVal VolumesVenda As Global.System.Nullable(Of Decimal), ByVal NumNFeVenda As Global.System.Nullable(Of Integer)) As Integer
            If (ComputadorVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ComputadorVenda,String)
            End If
            If (VendedorVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(VendedorVenda,String)
            End If
            If (ItemVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemVenda.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DataVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DataVenda.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CodNomeCliVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CodNomeCliVenda,String)
            End If
            If (NomeCliVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(NomeCliVenda,String)
            End If
            If (CPFCNPJVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CPFCNPJVenda,String)
            End If
            If (EnderecoVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EnderecoVenda,String)
            End If
            If (BairroVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(BairroVenda,String)
            End If
            If (CidadeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CidadeVenda,String)
            End If
            If (UFVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UFVenda,String)
            End If
            If (TelefoneVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TelefoneVenda,String)
            End If
            If (DocRGVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DocRGVenda,String)
            End If
            If (ObsVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ObsVenda,String)
            End If
            If (TipoVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TipoVenda,String)
            End If
            If (StatusVendaOrcPreVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(StatusVendaOrcPreVenda,String)
            End If
            If (HoraVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HoraVenda.Value,System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SubTotalVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SubTotalVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DescontoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AcrescimoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TotalComDescVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TotalComDescVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AVistaVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AVistaVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ValorPagoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ValorPagoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (APrazoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(APrazoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (TrocoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TrocoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ServicosVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ServicosVenda.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ContratoFichaVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ContratoFichaVenda,String)
            End If
            If (AtendentesVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(AtendentesVenda,String)
            End If
            If (TributosVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TributosVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DescPercentualVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DescPercentualVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CaixaVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CaixaVenda,String)
            End If
            If (UsuarioVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(UsuarioVenda,String)
            End If
            If (ParcelasVendas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ParcelasVendas.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FormasPagVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FormasPagVenda,String)
            End If
            If (ImpostosVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ImpostosVenda.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ImagemCliVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ImagemCliVenda,Byte())
            End If
            If (PercComissaoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PercComissaoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ValorComissaoVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ValorComissaoVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TipoDePrazoVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TipoDePrazoVenda,String)
            End If
            If (ID_ChaveNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ID_ChaveNFeVenda,String)
            End If
            If (IndPagtoNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(IndPagtoNFeVenda,String)
            End If
            If (ModNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ModNFeVenda,String)
            End If
            If (SerieNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SerieNFeVenda,String)
            End If
            If (TipoAmbNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TipoAmbNFeVenda,String)
            End If
            If (ControleCaixa1Venda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ControleCaixa1Venda.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ImageQrCodeNFCeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ImageQrCodeNFCeVenda,Byte())
            End If
            If (SeriePlacaVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SeriePlacaVenda,String)
            End If
            If (EquipamentoVeiculoVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EquipamentoVeiculoVenda,String)
            End If
            If (BloqueadaVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(BloqueadaVenda,String)
            End If
            If (nProtNFeVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(nProtNFeVenda,String)
            End If
            If (HoraFimVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(HoraFimVenda.Value,System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ValorFormaPagVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ValorFormaPagVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PercFormaPagVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PercFormaPagVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DocDescFormaPagVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DocDescFormaPagVenda,String)
            End If
            If (CodMunCliVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CodMunCliVenda,String)
            End If
            If (SelecVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SelecVenda,String)
            End If
            If (TentativaCupomVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(TentativaCupomVenda,String)
            End If
            If (CEPVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CEPVenda,String)
            End If
            If (XmlVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(XmlVenda,String)
            End If
            If (VencimentosSegVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(VencimentosSegVenda,String)
            End If
            If (ComplVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ComplVenda,String)
            End If
            If (CNPJVenda Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(CNPJVenda,String)
            End If
            If (VolumesVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(VolumesVenda.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (NumNFeVenda.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(NumNFeVenda.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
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
