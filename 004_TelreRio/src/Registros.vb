Imports MetroFramework
Imports System.Xml
Imports System.Security.Cryptography.X509Certificates
Imports System.Drawing.Printing
Imports MessagingToolkit.QRCode.Codec
Imports QRCoder
Imports NFeLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Registros
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    'variável para poder utilizar o processamento das nota sem interferir na inserção de novos pedidos

    Private FrmProc As frmProcess

    ''' <summary>
    ''' An XmlElement field starts as Nothing. Any member access on it before assignment raises
    ''' NullReferenceException, so check it or assign it first.
    ''' </summary>
    Private assinaturaDig As XmlElement

End Class
