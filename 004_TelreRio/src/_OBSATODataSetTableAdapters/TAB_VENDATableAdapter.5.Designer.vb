Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ComputadorVenda As String,  _
                    ByVal VendedorVenda As String,  _
                    ByVal ItemVenda As Global.System.Nullable(Of Integer),  _
                    ByVal DataVenda As Global.System.Nullable(Of Date),  _
                    ByVal CodNomeCliVenda As String,  _
                    ByVal NomeCliVenda As String,  _
                    ByVal CPFCNPJVenda As String,  _
                    ByVal EnderecoVenda As String,  _
                    ByVal BairroVenda As String,  _
                    ByVal CidadeVenda As String,  _
                    ByVal UFVenda As String,  _
                    ByVal TelefoneVenda As String,  _
                    ByVal DocRGVenda As String,  _
                    ByVal ObsVenda As String,  _
                    ByVal TipoVenda As String,  _
                    ByVal StatusVendaOrcPreVenda As String,  _
                    ByVal HoraVenda As String,  _
                    ByVal SubTotalVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal DescontoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal AcrescimoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalComDescVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal AVistaVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorPagoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal APrazoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal TrocoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal ServicosVenda As Global.System.Nullable(Of Double),  _
                    ByVal ContratoFichaVenda As String,  _
                    ByVal AtendentesVenda As String,  _
                    ByVal TributosVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal DescPercentualVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal CaixaVenda As String,  _
                    ByVal UsuarioVenda As String,  _
                    ByVal ParcelasVendas As Global.System.Nullable(Of Integer),  _
                    ByVal FormasPagVenda As String,  _
                    ByVal ImpostosVenda As Global.System.Nullable(Of Double),  _
                    ByVal ImagemCliVenda() As Byte,  _
                    ByVal PercComissaoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal ValorComissaoVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal TipoDePrazoVenda As String,  _
                    ByVal ID_ChaveNFeVenda As String,  _
                    ByVal IndPagtoNFeVenda As String,  _
                    ByVal ModNFeVenda As String,  _
                    ByVal SerieNFeVenda As String,  _
                    ByVal TipoAmbNFeVenda As String,  _
                    ByVal ControleCaixa1Venda As Global.System.Nullable(Of Integer),  _
                    ByVal ImageQrCodeNFCeVenda() As Byte,  _
                    ByVal SeriePlacaVenda As String,  _
                    ByVal EquipamentoVeiculoVenda As String,  _
                    ByVal BloqueadaVenda As String,  _
                    ByVal nProtNFeVenda As String,  _
                    ByVal HoraFimVenda As String,  _
                    ByVal ValorFormaPagVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal PercFormaPagVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal DocDescFormaPagVenda As String,  _
                    ByVal CodMunCliVenda As String,  _
                    ByVal SelecVenda As String,  _
                    ByVal TentativaCupomVenda As String,  _
                    ByVal CEPVenda As String,  _
                    ByVal XmlVenda As String,  _
                    ByVal VencimentosSegVenda As String,  _
                    ByVal ComplVenda As String,  _
                    ByVal CNPJVenda As String,  _
                    ByVal VolumesVenda As Global.System.Nullable(Of Decimal),  _
                    ByVal NumNFeVenda As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PedidoVenda As Integer,  _
                    ByVal PedidoVenda As Integer) As Integer
            If (ComputadorVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ComputadorVenda,String)
            End If
            If (VendedorVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(VendedorVenda,String)
            End If
            If (ItemVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemVenda.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DataVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DataVenda.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CodNomeCliVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CodNomeCliVenda,String)
            End If
            If (NomeCliVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NomeCliVenda,String)
            End If
            If (CPFCNPJVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CPFCNPJVenda,String)
            End If
            If (EnderecoVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(EnderecoVenda,String)
            End If
            If (BairroVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(BairroVenda,String)
            End If
            If (CidadeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CidadeVenda,String)
            End If
            If (UFVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UFVenda,String)
            End If
            If (TelefoneVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TelefoneVenda,String)
            End If
            If (DocRGVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DocRGVenda,String)
            End If
            If (ObsVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ObsVenda,String)
            End If
            If (TipoVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TipoVenda,String)
            End If
            If (StatusVendaOrcPreVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(StatusVendaOrcPreVenda,String)
            End If
            If (HoraVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HoraVenda,String)
            End If
            If (SubTotalVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SubTotalVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DescontoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DescontoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (AcrescimoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AcrescimoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TotalComDescVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TotalComDescVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (AVistaVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AVistaVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ValorPagoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ValorPagoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (APrazoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(APrazoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (TrocoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TrocoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ServicosVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ServicosVenda.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ContratoFichaVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ContratoFichaVenda,String)
            End If
            If (AtendentesVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AtendentesVenda,String)
            End If
            If (TributosVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TributosVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DescPercentualVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DescPercentualVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CaixaVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CaixaVenda,String)
            End If
            If (UsuarioVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(UsuarioVenda,String)
            End If
            If (ParcelasVendas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ParcelasVendas.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FormasPagVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(FormasPagVenda,String)
            End If
            If (ImpostosVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ImpostosVenda.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ImagemCliVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ImagemCliVenda,Byte())
            End If
            If (PercComissaoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PercComissaoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ValorComissaoVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ValorComissaoVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TipoDePrazoVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(TipoDePrazoVenda,String)
            End If
            If (ID_ChaveNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ID_ChaveNFeVenda,String)
            End If
            If (IndPagtoNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(IndPagtoNFeVenda,String)
            End If
            If (ModNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ModNFeVenda,String)
            End If
            If (SerieNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SerieNFeVenda,String)
            End If
            If (TipoAmbNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TipoAmbNFeVenda,String)
            End If
            If (ControleCaixa1Venda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ControleCaixa1Venda.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ImageQrCodeNFCeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ImageQrCodeNFCeVenda,Byte())
            End If
            If (SeriePlacaVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SeriePlacaVenda,String)
            End If
            If (EquipamentoVeiculoVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(EquipamentoVeiculoVenda,String)
            End If
            If (BloqueadaVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(BloqueadaVenda,String)
            End If
            If (nProtNFeVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(nProtNFeVenda,String)
            End If
            If (HoraFimVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(HoraFimVenda,String)
            End If
            If (ValorFormaPagVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ValorFormaPagVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PercFormaPagVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PercFormaPagVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DocDescFormaPagVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DocDescFormaPagVenda,String)
            End If
            If (CodMunCliVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(CodMunCliVenda,String)
            End If
            If (SelecVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(SelecVenda,String)
            End If
            If (TentativaCupomVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TentativaCupomVenda,String)
            End If
            If (CEPVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CEPVenda,String)
            End If
            If (XmlVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(XmlVenda,String)
            End If
            If (VencimentosSegVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(VencimentosSegVenda,String)
            End If
            If (ComplVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ComplVenda,String)
            End If
            If (CNPJVenda Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(CNPJVenda,String)
            End If
            If (VolumesVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(VolumesVenda.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (NumNFeVenda.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(NumNFeVenda.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_PedidoVenda,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PedidoVenda,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
