<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NotaVendaA4
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TAB_EMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_VENDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_VENDA_PRODUTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_RECEBERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TAB_EMPRESATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter()
        Me.TAB_VENDATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDATableAdapter()
        Me.TAB_VENDA_PRODUTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter()
        Me.TAB_RECEBERTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_RECEBERTableAdapter()
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_RECEBERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TAB_VENDABindingSource
        '
        Me.TAB_VENDABindingSource.DataMember = "TAB_VENDA"
        Me.TAB_VENDABindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_VENDA_PRODUTOSBindingSource
        '
        Me.TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_PRODUTOS"
        Me.TAB_VENDA_PRODUTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_RECEBERBindingSource
        '
        Me.TAB_RECEBERBindingSource.DataMember = "TAB_RECEBER"
        Me.TAB_RECEBERBindingSource.DataSource = Me._OBSATODataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Empresa"
        ReportDataSource1.Value = Me.TAB_EMPRESABindingSource
        ReportDataSource2.Name = "Venda"
        ReportDataSource2.Value = Me.TAB_VENDABindingSource
        ReportDataSource3.Name = "iTENS"
        ReportDataSource3.Value = Me.TAB_VENDA_PRODUTOSBindingSource
        ReportDataSource4.Name = "Receber"
        ReportDataSource4.Value = Me.TAB_RECEBERBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TelreRio.NotaA4Reporte.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 484)
        Me.ReportViewer1.TabIndex = 0
        '
        'TAB_EMPRESATableAdapter
        '
        Me.TAB_EMPRESATableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDATableAdapter
        '
        Me.TAB_VENDATableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PRODUTOSTableAdapter
        '
        Me.TAB_VENDA_PRODUTOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_RECEBERTableAdapter
        '
        Me.TAB_RECEBERTableAdapter.ClearBeforeFill = True
        '
        'NotaVendaA4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 484)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "NotaVendaA4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NotaVendaA4"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_RECEBERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TAB_EMPRESABindingSource As BindingSource
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_VENDABindingSource As BindingSource
    Friend WithEvents TAB_VENDA_PRODUTOSBindingSource As BindingSource
    Friend WithEvents TAB_RECEBERBindingSource As BindingSource
    Friend WithEvents TAB_EMPRESATableAdapter As _OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter
    Friend WithEvents TAB_VENDATableAdapter As _OBSATODataSetTableAdapters.TAB_VENDATableAdapter
    Friend WithEvents TAB_VENDA_PRODUTOSTableAdapter As _OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter
    Friend WithEvents TAB_RECEBERTableAdapter As _OBSATODataSetTableAdapters.TAB_RECEBERTableAdapter
End Class
