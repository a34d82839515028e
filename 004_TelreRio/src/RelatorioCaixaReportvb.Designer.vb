<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelatorioCaixaReportvb
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TAB_EMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TAB_EMPRESATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TAB_EMPRESABindingSource
        '
        Me.TAB_EMPRESABindingSource.DataMember = "TAB_EMPRESA"
        Me.TAB_EMPRESABindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_VENDA_PAGAMENTOSBindingSource
        '
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataMember = "TAB_VENDA_PAGAMENTOS"
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Empresa"
        ReportDataSource1.Value = Me.TAB_EMPRESABindingSource
        ReportDataSource2.Name = "Pagamentos"
        ReportDataSource2.Value = Me.TAB_VENDA_PAGAMENTOSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TelreRio.ImpressaoCaixaReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(773, 506)
        Me.ReportViewer1.TabIndex = 0
        '
        'TAB_EMPRESATableAdapter
        '
        Me.TAB_EMPRESATableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PAGAMENTOSTableAdapter
        '
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.ClearBeforeFill = True
        '
        'RelatorioCaixaReportvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 506)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "RelatorioCaixaReportvb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RelatorioCaixaReportvb"
        Me.TopMost = True
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TAB_EMPRESABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_VENDA_PAGAMENTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_EMPRESATableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter
    Friend WithEvents TAB_VENDA_PAGAMENTOSTableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter
End Class
