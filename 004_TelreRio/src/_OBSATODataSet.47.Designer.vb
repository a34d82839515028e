Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoAmbNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TipoAmbNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoAmbNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TipoAmbNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCaixa1Venda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ControleCaixa1VendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleCaixa1Venda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ControleCaixa1VendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVenda() As Integer
            Get
                Return CType(Me(Me.tableTAB_VENDA.PedidoVendaColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_VENDA.PedidoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageQrCodeNFCeVenda() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ImageQrCodeNFCeVendaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImageQrCodeNFCeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ImageQrCodeNFCeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriePlacaVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.SeriePlacaVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SeriePlacaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.SeriePlacaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipamentoVeiculoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.EquipamentoVeiculoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EquipamentoVeiculoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.EquipamentoVeiculoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadaVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.BloqueadaVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.BloqueadaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nProtNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.nProtNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nProtNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.nProtNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraFimVenda() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.HoraFimVendaColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraFimVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.HoraFimVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorFormaPagVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ValorFormaPagVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorFormaPagVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ValorFormaPagVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercFormaPagVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.PercFormaPagVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercFormaPagVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.PercFormaPagVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocDescFormaPagVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DocDescFormaPagVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DocDescFormaPagVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DocDescFormaPagVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunCliVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CodMunCliVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunCliVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CodMunCliVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelecVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.SelecVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SelecVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.SelecVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TentativaCupomVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TentativaCupomVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TentativaCupomVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TentativaCupomVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CEPVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CEPVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CEPVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CEPVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property XmlVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.XmlVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'XmlVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.XmlVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencimentosSegVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.VencimentosSegVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencimentosSegVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.VencimentosSegVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ComplVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ComplVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _CNPJVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA._CNPJVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA._CNPJVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VolumesVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.VolumesVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VolumesVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.VolumesVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumNFeVenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.NumNFeVendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.NumNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComputadorVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.ComputadorVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComputadorVendaNull()
            Me(Me.tableTAB_VENDA.ComputadorVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVendedorVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.VendedorVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVendedorVendaNull()
            Me(Me.tableTAB_VENDA.VendedorVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.ItemVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemVendaNull()
            Me(Me.tableTAB_VENDA.ItemVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.DataVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataVendaNull()
            Me(Me.tableTAB_VENDA.DataVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodNomeCliVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.CodNomeCliVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodNomeCliVendaNull()
            Me(Me.tableTAB_VENDA.CodNomeCliVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeCliVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.NomeCliVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeCliVendaNull()
            Me(Me.tableTAB_VENDA.NomeCliVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPFCNPJVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.CPFCNPJVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPFCNPJVendaNull()
            Me(Me.tableTAB_VENDA.CPFCNPJVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnderecoVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.EnderecoVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnderecoVendaNull()
            Me(Me.tableTAB_VENDA.EnderecoVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.BairroVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBairroVendaNull()
            Me(Me.tableTAB_VENDA.BairroVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCidadeVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.CidadeVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCidadeVendaNull()
            Me(Me.tableTAB_VENDA.CidadeVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.UFVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFVendaNull()
            Me(Me.tableTAB_VENDA.UFVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTelefoneVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.TelefoneVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTelefoneVendaNull()
            Me(Me.tableTAB_VENDA.TelefoneVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocRGVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.DocRGVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocRGVendaNull()
            Me(Me.tableTAB_VENDA.DocRGVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsObsVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.ObsVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetObsVendaNull()
            Me(Me.tableTAB_VENDA.ObsVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.TipoVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoVendaNull()
            Me(Me.tableTAB_VENDA.TipoVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusVendaOrcPreVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusVendaOrcPreVendaNull()
            Me(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoraVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.HoraVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHoraVendaNull()
            Me(Me.tableTAB_VENDA.HoraVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
