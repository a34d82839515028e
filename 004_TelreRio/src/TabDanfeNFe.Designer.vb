<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TabDanfeNFe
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TabDanfeNFe))
		Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
		Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
		Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
		Me.TAB_EMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me._OBSATODataSet = New TelreRio._OBSATODataSet()
		Me.TAB_VENDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.TAB_VENDA_PRODUTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Button3 = New System.Windows.Forms.Button()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
		Me.TAB_EMPRESATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter()
		Me.TAB_VENDATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDATableAdapter()
		Me.TAB_VENDA_PRODUTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter()
		CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
		Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.ForeColor = System.Drawing.Color.White
		Me.Button3.Location = New System.Drawing.Point(335, 4)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(177, 57)
		Me.Button3.TabIndex = 11
		Me.Button3.Text = "&Salvar PDF do Sistema na Pasta"
		Me.Button3.UseVisualStyleBackColor = False
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button2.ForeColor = System.Drawing.Color.White
		Me.Button2.Location = New System.Drawing.Point(152, 4)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(177, 57)
		Me.Button2.TabIndex = 10
		Me.Button2.Text = "&Salvar PDF da Sefaz na Pasta"
		Me.Button2.UseVisualStyleBackColor = False
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(70, 62)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 9
		Me.PictureBox1.TabStop = False
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button1.ForeColor = System.Drawing.Color.White
		Me.Button1.Location = New System.Drawing.Point(566, 4)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(125, 57)
		Me.Button1.TabIndex = 8
		Me.Button1.Text = "&Sair"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'ReportViewer1
		'
		Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		ReportDataSource1.Name = "Empresa"
		ReportDataSource1.Value = Me.TAB_EMPRESABindingSource
		ReportDataSource2.Name = "VENDA"
		ReportDataSource2.Value = Me.TAB_VENDABindingSource
		ReportDataSource3.Name = "PRODUTOS"
		ReportDataSource3.Value = Me.TAB_VENDA_PRODUTOSBindingSource
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
		Me.ReportViewer1.LocalReport.EnableExternalImages = True
		Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TelreRio.DanfeRetratoTelneRo.rdlc"
		Me.ReportViewer1.Location = New System.Drawing.Point(3, 65)
		Me.ReportViewer1.Name = "ReportViewer1"
		Me.ReportViewer1.ServerReport.BearerToken = Nothing
		Me.ReportViewer1.Size = New System.Drawing.Size(688, 383)
		Me.ReportViewer1.TabIndex = 7
		Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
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
		'TabDanfeNFe
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(697, 450)
		Me.Controls.Add(Me.Button3)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.ReportViewer1)
		Me.Name = "TabDanfeNFe"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "TabDanfeNFe"
		Me.TopMost = True
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents Button3 As Button
	Friend WithEvents Button2 As Button
	Friend WithEvents PictureBox1 As PictureBox
	Friend WithEvents Button1 As Button
	Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
	Friend WithEvents TAB_EMPRESABindingSource As BindingSource
	Friend WithEvents _OBSATODataSet As _OBSATODataSet
	Friend WithEvents TAB_VENDABindingSource As BindingSource
	Friend WithEvents TAB_VENDA_PRODUTOSBindingSource As BindingSource
	Friend WithEvents TAB_EMPRESATableAdapter As _OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter
	Friend WithEvents TAB_VENDATableAdapter As _OBSATODataSetTableAdapters.TAB_VENDATableAdapter
	Friend WithEvents TAB_VENDA_PRODUTOSTableAdapter As _OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter
End Class
