Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_USUARIOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoCaixaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoCaixaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoCaixaNull()
            Me(Me.tableTAB_USUARIOS.AcessoCaixaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoWebNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoWebNull()
            Me(Me.tableTAB_USUARIOS.AcessoWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoAjudaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoAjudaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoAjudaNull()
            Me(Me.tableTAB_USUARIOS.AcessoAjudaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoSairNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoSairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoSairNull()
            Me(Me.tableTAB_USUARIOS.AcessoSairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoAtualizarSistemaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoAtualizarSistemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoAtualizarSistemaNull()
            Me(Me.tableTAB_USUARIOS.AcessoAtualizarSistemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoLogAcessosNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoLogAcessosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoLogAcessosNull()
            Me(Me.tableTAB_USUARIOS.AcessoLogAcessosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoCadVendedoresNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoCadVendedoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoCadVendedoresNull()
            Me(Me.tableTAB_USUARIOS.AcessoCadVendedoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarcarTodosNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.MarcarTodosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarcarTodosNull()
            Me(Me.tableTAB_USUARIOS.MarcarTodosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDesmarcarTodosNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.DesmarcarTodosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDesmarcarTodosNull()
            Me(Me.tableTAB_USUARIOS.DesmarcarTodosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCaixaUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.CaixaUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCaixaUsuarioNull()
            Me(Me.tableTAB_USUARIOS.CaixaUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_EMPRESARow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_EMPRESA As TAB_EMPRESADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_EMPRESA = CType(Me.Table,TAB_EMPRESADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleEmitente() As Integer
            Get
                Return CType(Me(Me.tableTAB_EMPRESA.ControleEmitenteColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.ControleEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnpjEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.CnpjEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CnpjEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.CnpjEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.NomeEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.NomeEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FantasiaEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.FantasiaEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FantasiaEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.FantasiaEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogradouroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.LogradouroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogradouroEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.LogradouroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.NumeroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.NumeroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.ComplEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.ComplEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.BairroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.BairroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.CodMunEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.CodMunEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.MunicipioEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.MunicipioEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.UFEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.UFEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CepEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.CepEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CepEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.CepEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.CodPaisEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.CodPaisEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomePaisEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.NomePaisEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomePaisEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.NomePaisEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fone1Emitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.Fone1EmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Fone1Emitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.Fone1EmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fone2Emitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.Fone2EmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Fone2Emitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.Fone2EmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IEEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.IEEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IEEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.IEEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.IMEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IMEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.IMEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNAEEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.CNAEEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNAEEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.CNAEEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegimeContabilCRTEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.RegimeContabilCRTEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RegimeContabilCRTEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.RegimeContabilCRTEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResponsEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.ResponsEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ResponsEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.ResponsEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.EmailEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmailEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.EmailEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicencaEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.LicencaEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LicencaEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.LicencaEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MensagemCobraEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.MensagemCobraEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MensagemCobraEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.MensagemCobraEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogoEmpresa() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.LogoEmpresaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogoEmpresa' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.LogoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SerieCertEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_EMPRESA.SerieCertEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SerieCertEmitente' na tabela 'TAB_EMPRESA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_EMPRESA.SerieCertEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCnpjEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_EMPRESA.CnpjEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCnpjEmitenteNull()
            Me(Me.tableTAB_EMPRESA.CnpjEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
