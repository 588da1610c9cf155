<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RLSDoc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.ComboSev = New System.Windows.Forms.ComboBox()
        Me.CheckAll = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboProds = New System.Windows.Forms.ComboBox()
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsTableAdapter = New EvviVex.DataTableAdapters.productsTableAdapter()
        Me.Data1 = New EvviVex.Data()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(110, 89)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(66, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'ComboSev
        '
        Me.ComboSev.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSev.FormattingEnabled = True
        Me.ComboSev.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboSev.Location = New System.Drawing.Point(12, 33)
        Me.ComboSev.Name = "ComboSev"
        Me.ComboSev.Size = New System.Drawing.Size(65, 21)
        Me.ComboSev.TabIndex = 2
        '
        'CheckAll
        '
        Me.CheckAll.AutoSize = True
        Me.CheckAll.Location = New System.Drawing.Point(83, 35)
        Me.CheckAll.Name = "CheckAll"
        Me.CheckAll.Size = New System.Drawing.Size(37, 17)
        Me.CheckAll.TabIndex = 3
        Me.CheckAll.Text = "All"
        Me.CheckAll.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckAll)
        Me.GroupBox1.Controls.Add(Me.ComboSev)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 71)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print By Severity"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboProds)
        Me.GroupBox2.Location = New System.Drawing.Point(160, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 71)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Print By Product"
        '
        'ComboProds
        '
        Me.ComboProds.DataSource = Me.ProductsBindingSource
        Me.ComboProds.DisplayMember = "prodid"
        Me.ComboProds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProds.FormattingEnabled = True
        Me.ComboProds.Location = New System.Drawing.Point(6, 33)
        Me.ComboProds.Name = "ComboProds"
        Me.ComboProds.Size = New System.Drawing.Size(116, 21)
        Me.ComboProds.TabIndex = 2
        Me.ComboProds.ValueMember = "prodid"
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "products"
        Me.ProductsBindingSource.DataSource = Me.Data1
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'Data1
        '
        Me.Data1.DataSetName = "Data"
        Me.Data1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RLSDoc
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 124)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RLSDoc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Release Document"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents ComboSev As System.Windows.Forms.ComboBox
    Friend WithEvents CheckAll As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboProds As System.Windows.Forms.ComboBox
    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductsTableAdapter As EvviVex.DataTableAdapters.productsTableAdapter
    Friend WithEvents Data1 As EvviVex.Data
End Class
