<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VendedroVenda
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
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MetroComboBoxVendedor = New MetroFramework.Controls.MetroComboBox()
        Me.TABVENDEDORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_VENDEDORTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDEDORTableAdapter()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.MetroTabControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TABVENDEDORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MetroTabControl1
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 64)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.Size = New System.Drawing.Size(492, 37)
        Me.MetroTabControl1.TabIndex = 94
        'MetroTabPage1
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 25)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Size = New System.Drawing.Size(484, 8)
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "&Informação"
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        'StatusStrip1
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 354)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(497, 22)
        Me.StatusStrip1.TabIndex = 93
        Me.StatusStrip1.Text = "StatusStrip1"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "&Vendedor"
        'Panel1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(497, 62)
        Me.Panel1.TabIndex = 92
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Location = New System.Drawing.Point(3, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Vendedor"
        'MetroComboBoxVendedor
        Me.MetroComboBoxVendedor.DataSource = Me.TABVENDEDORBindingSource
        Me.MetroComboBoxVendedor.DisplayMember = "NomeVendedor"
        Me.MetroComboBoxVendedor.FormattingEnabled = True
        Me.MetroComboBoxVendedor.ItemHeight = 23
        Me.MetroComboBoxVendedor.Location = New System.Drawing.Point(104, 192)
        Me.MetroComboBoxVendedor.Name = "MetroComboBoxVendedor"
        Me.MetroComboBoxVendedor.Size = New System.Drawing.Size(263, 29)
        Me.MetroComboBoxVendedor.TabIndex = 90
        Me.MetroComboBoxVendedor.ValueMember = "NomeVendedor"
        'TABVENDEDORBindingSource
        Me.TABVENDEDORBindingSource.DataMember = "TAB_VENDEDOR"
        Me.TABVENDEDORBindingSource.DataSource = Me._OBSATODataSet
        '_OBSATODataSet
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TAB_VENDEDORTableAdapter
        Me.TAB_VENDEDORTableAdapter.ClearBeforeFill = True
        'BtnOk
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOk.Location = New System.Drawing.Point(325, 275)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(96, 41)
        Me.BtnOk.TabIndex = 99
        Me.BtnOk.Text = "&Ok"
        Me.BtnOk.UseVisualStyleBackColor = True
        'VendedroVenda
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(497, 376)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MetroComboBoxVendedor)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "VendedroVenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VendedroVenda"
        Me.TopMost = True
        Me.MetroTabControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TABVENDEDORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage1 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents MetroComboBoxVendedor As MetroFramework.Controls.MetroComboBox
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TABVENDEDORBindingSource As BindingSource
    Friend WithEvents TAB_VENDEDORTableAdapter As _OBSATODataSetTableAdapters.TAB_VENDEDORTableAdapter
    Friend WithEvents BtnOk As Button
End Class
