Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_PAGARTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal DataEmissaoPagar As Global.System.Nullable(Of Date),  _
                    ByVal FornEmpresaPagar As String,  _
                    ByVal NumeroDocPagar As String,  _
                    ByVal ParcelaPagar As String,  _
                    ByVal VencimentoPagar As Global.System.Nullable(Of Date),  _
                    ByVal DiasPagar As String,  _
                    ByVal ValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal TotalPagoPagar As Global.System.Nullable(Of Double),  _
                    ByVal ValorDividaPagar As Global.System.Nullable(Of Double),  _
                    ByVal JurosPagar As Global.System.Nullable(Of Double),  _
                    ByVal AcrescimoPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal ValorApagarPagar As Global.System.Nullable(Of Double),  _
                    ByVal TipoDocPagar As String,  _
                    ByVal HaverPagar As Global.System.Nullable(Of Double),  _
                    ByVal CobrancaPagar As String,  _
                    ByVal DescontoMaxValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal DescontoMaxPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal VendedorPagar As String,  _
                    ByVal ValorFaturaPagar As Global.System.Nullable(Of Double),  _
                    ByVal CaixaPagar As String,  _
                    ByVal UsuarioPagar As String,  _
                    ByVal ComputadorPagar As String,  _
                    ByVal DataPagamentoPagar As String,  _
                    ByVal RecebimentoEmPagar As String,  _
                    ByVal ComissaoPagar As Global.System.Nullable(Of Double),  _
                    ByVal StatusPagar As String,  _
                    ByVal DtDeposito1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDeposito2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtCompensaPagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal DtDevolucao2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal NrGrupoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal NrCotaPagar As Global.System.Nullable(Of Integer),  _
                    ByVal ContratoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal ContaPagar As String,  _
                    ByVal CodBancoPagar As String,  _
                    ByVal BancoPagar As String,  _
                    ByVal AgenciaPagar As String,  _
                    ByVal ContaBancPagar As String,  _
                    ByVal NrChequePagar As String,  _
                    ByVal EmitentePagar As String,  _
                    ByVal ObsCheque As String,  _
                    ByVal DataCobraPagar As Global.System.Nullable(Of Date),  _
                    ByVal TipoCobranca As String,  _
                    ByVal OrigemPagar As String,  _
                    ByVal DividaPagar As String,  _
                    ByVal CodForPagar As Global.System.Nullable(Of Integer),  _
                    ByVal MesesAtrazadosPagar As Global.System.Nullable(Of Double),  _
                    ByVal QuitadaPagar As Global.System.Nullable(Of Boolean),  _
                    ByVal PedidoCompraPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ControlePagar As Integer,  _
                    ByVal Original_DataEmissaoPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_FornEmpresaPagar As String,  _
                    ByVal Original_NumeroDocPagar As String,  _
                    ByVal Original_ParcelaPagar As String,  _
                    ByVal Original_VencimentoPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiasPagar As String,  _
                    ByVal Original_ValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_TotalPagoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_ValorDividaPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_JurosPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_AcrescimoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_ValorApagarPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_TipoDocPagar As String,  _
                    ByVal Original_HaverPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_CobrancaPagar As String,  _
                    ByVal Original_DescontoMaxValorPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_DescontoMaxPercPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_VendedorPagar As String,  _
                    ByVal Original_ValorFaturaPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_CaixaPagar As String,  _
                    ByVal Original_UsuarioPagar As String,  _
                    ByVal Original_ComputadorPagar As String,  _
                    ByVal Original_DataPagamentoPagar As String,  _
                    ByVal Original_RecebimentoEmPagar As String,  _
                    ByVal Original_ComissaoPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_StatusPagar As String,  _
                    ByVal Original_DtDeposito1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDeposito2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtCompensaPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDevolucao1Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_DtDevolucao2Pagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_NrGrupoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NrCotaPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ContratoPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ContaPagar As String,  _
                    ByVal Original_CodBancoPagar As String,  _
                    ByVal Original_BancoPagar As String,  _
                    ByVal Original_AgenciaPagar As String,  _
                    ByVal Original_ContaBancPagar As String,  _
                    ByVal Original_NrChequePagar As String,  _
                    ByVal Original_EmitentePagar As String,  _
                    ByVal Original_ObsCheque As String,  _
                    ByVal Original_DataCobraPagar As Global.System.Nullable(Of Date),  _
                    ByVal Original_TipoCobranca As String,  _
                    ByVal Original_OrigemPagar As String,  _
                    ByVal Original_DividaPagar As String,  _
                    ByVal Original_CodForPagar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MesesAtrazadosPagar As Global.System.Nullable(Of Double),  _
                    ByVal Original_QuitadaPagar As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PedidoCompraPagar As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(DataEmissaoPagar, FornEmpresaPagar, NumeroDocPagar, ParcelaPagar, VencimentoPagar, DiasPagar, ValorPagar, TotalPagoPagar, ValorDividaPagar, JurosPagar, AcrescimoPagar, DescontoPagar, DescontoPercPagar, ValorApagarPagar, TipoDocPagar, HaverPagar, CobrancaPagar, DescontoMaxValorPagar, DescontoMaxPercPagar, VendedorPagar, ValorFaturaPagar, CaixaPagar, UsuarioPagar, ComputadorPagar, DataPagamentoPagar, RecebimentoEmPagar, ComissaoPagar, StatusPagar, DtDeposito1Pagar, DtDeposito2Pagar, DtCompensaPagar, DtDevolucao1Pagar, DtDevolucao2Pagar, NrGrupoPagar, NrCotaPagar, ContratoPagar, ContaPagar, CodBancoPagar, BancoPagar, AgenciaPagar, ContaBancPagar, NrChequePagar, EmitentePagar, ObsCheque, DataCobraPagar, TipoCobranca, OrigemPagar, DividaPagar, CodForPagar, MesesAtrazadosPagar, QuitadaPagar, PedidoCompraPagar, Original_ControlePagar, Original_DataEmissaoPagar, Original_FornEmpresaPagar, Original_NumeroDocPagar, Original_ParcelaPagar, Original_VencimentoPagar, Original_DiasPagar, Original_ValorPagar, Original_TotalPagoPagar, Original_ValorDividaPagar, Original_JurosPagar, Original_AcrescimoPagar, Original_DescontoPagar, Original_DescontoPercPagar, Original_ValorApagarPagar, Original_TipoDocPagar, Original_HaverPagar, Original_CobrancaPagar, Original_DescontoMaxValorPagar, Original_DescontoMaxPercPagar, Original_VendedorPagar, Original_ValorFaturaPagar, Original_CaixaPagar, Original_UsuarioPagar, Original_ComputadorPagar, Original_DataPagamentoPagar, Original_RecebimentoEmPagar, Original_ComissaoPagar, Original_StatusPagar, Original_DtDeposito1Pagar, Original_DtDeposito2Pagar, Original_DtCompensaPagar, Original_DtDevolucao1Pagar, Original_DtDevolucao2Pagar, Original_NrGrupoPagar, Original_NrCotaPagar, Original_ContratoPagar, Original_ContaPagar, Original_CodBancoPagar, Original_BancoPagar, Original_AgenciaPagar, Original_ContaBancPagar, Original_NrChequePagar, Original_EmitentePagar, Original_ObsCheque, Original_DataCobraPagar, Original_TipoCobranca, Original_OrigemPagar, Original_DividaPagar, Original_CodForPagar, Original_MesesAtrazadosPagar, Original_QuitadaPagar, Original_PedidoCompraPagar, Original_ControlePagar)
        End Function
    End Class
    
End Namespace
