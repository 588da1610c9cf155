<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HideColumns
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
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.CheckCallNumber = New System.Windows.Forms.CheckBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.CheckSev = New System.Windows.Forms.CheckBox()
        Me.CheckFiles = New System.Windows.Forms.CheckBox()
        Me.CheckNewCall = New System.Windows.Forms.CheckBox()
        Me.CheckBusy = New System.Windows.Forms.CheckBox()
        Me.CheckSCID = New System.Windows.Forms.CheckBox()
        Me.CheckAbstract = New System.Windows.Forms.CheckBox()
        Me.CheckCustCon = New System.Windows.Forms.CheckBox()
        Me.CheckCustName = New System.Windows.Forms.CheckBox()
        Me.CheckCallType = New System.Windows.Forms.CheckBox()
        Me.CheckLstUpdBy = New System.Windows.Forms.CheckBox()
        Me.CheckLstUpdDt = New System.Windows.Forms.CheckBox()
        Me.CheckOpenDate = New System.Windows.Forms.CheckBox()
        Me.CheckTargetDate = New System.Windows.Forms.CheckBox()
        Me.CheckDoc = New System.Windows.Forms.CheckBox()
        Me.CheckDueDate = New System.Windows.Forms.CheckBox()
        Me.CheckMsg = New System.Windows.Forms.CheckBox()
        Me.CheckProduct = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckProdCat = New System.Windows.Forms.CheckBox()
        Me.CheckOpenedBy = New System.Windows.Forms.CheckBox()
        Me.CheckDevQtr = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(190, 341)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(56, 19)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(42, 341)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 19)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'CheckCallNumber
        '
        Me.CheckCallNumber.AutoSize = True
        Me.CheckCallNumber.Enabled = False
        Me.CheckCallNumber.Location = New System.Drawing.Point(4, 26)
        Me.CheckCallNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckCallNumber.Name = "CheckCallNumber"
        Me.CheckCallNumber.Size = New System.Drawing.Size(83, 17)
        Me.CheckCallNumber.TabIndex = 2
        Me.CheckCallNumber.Text = "Call Number"
        Me.CheckCallNumber.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(116, 341)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(56, 19)
        Me.ButtonReset.TabIndex = 3
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'CheckSev
        '
        Me.CheckSev.AutoSize = True
        Me.CheckSev.Enabled = False
        Me.CheckSev.Location = New System.Drawing.Point(4, 70)
        Me.CheckSev.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckSev.Name = "CheckSev"
        Me.CheckSev.Size = New System.Drawing.Size(64, 17)
        Me.CheckSev.TabIndex = 4
        Me.CheckSev.Text = "Severity"
        Me.CheckSev.UseVisualStyleBackColor = True
        '
        'CheckFiles
        '
        Me.CheckFiles.AutoSize = True
        Me.CheckFiles.Location = New System.Drawing.Point(35, 142)
        Me.CheckFiles.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckFiles.Name = "CheckFiles"
        Me.CheckFiles.Size = New System.Drawing.Size(47, 17)
        Me.CheckFiles.TabIndex = 5
        Me.CheckFiles.Text = "Files"
        Me.CheckFiles.UseVisualStyleBackColor = True
        '
        'CheckNewCall
        '
        Me.CheckNewCall.AutoSize = True
        Me.CheckNewCall.Location = New System.Drawing.Point(35, 164)
        Me.CheckNewCall.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckNewCall.Name = "CheckNewCall"
        Me.CheckNewCall.Size = New System.Drawing.Size(68, 17)
        Me.CheckNewCall.TabIndex = 6
        Me.CheckNewCall.Text = "New Call"
        Me.CheckNewCall.UseVisualStyleBackColor = True
        '
        'CheckBusy
        '
        Me.CheckBusy.AutoSize = True
        Me.CheckBusy.Location = New System.Drawing.Point(35, 185)
        Me.CheckBusy.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBusy.Name = "CheckBusy"
        Me.CheckBusy.Size = New System.Drawing.Size(49, 17)
        Me.CheckBusy.TabIndex = 7
        Me.CheckBusy.Text = "Busy"
        Me.CheckBusy.UseVisualStyleBackColor = True
        '
        'CheckSCID
        '
        Me.CheckSCID.AutoSize = True
        Me.CheckSCID.Location = New System.Drawing.Point(35, 207)
        Me.CheckSCID.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckSCID.Name = "CheckSCID"
        Me.CheckSCID.Size = New System.Drawing.Size(51, 17)
        Me.CheckSCID.TabIndex = 8
        Me.CheckSCID.Text = "SCID"
        Me.CheckSCID.UseVisualStyleBackColor = True
        '
        'CheckAbstract
        '
        Me.CheckAbstract.AutoSize = True
        Me.CheckAbstract.Enabled = False
        Me.CheckAbstract.Location = New System.Drawing.Point(104, 58)
        Me.CheckAbstract.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckAbstract.Name = "CheckAbstract"
        Me.CheckAbstract.Size = New System.Drawing.Size(65, 17)
        Me.CheckAbstract.TabIndex = 9
        Me.CheckAbstract.Text = "Abstract"
        Me.CheckAbstract.UseVisualStyleBackColor = True
        '
        'CheckCustCon
        '
        Me.CheckCustCon.AutoSize = True
        Me.CheckCustCon.Location = New System.Drawing.Point(35, 229)
        Me.CheckCustCon.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckCustCon.Name = "CheckCustCon"
        Me.CheckCustCon.Size = New System.Drawing.Size(110, 17)
        Me.CheckCustCon.TabIndex = 10
        Me.CheckCustCon.Text = "Customer Contact"
        Me.CheckCustCon.UseVisualStyleBackColor = True
        '
        'CheckCustName
        '
        Me.CheckCustName.AutoSize = True
        Me.CheckCustName.Enabled = False
        Me.CheckCustName.Location = New System.Drawing.Point(104, 36)
        Me.CheckCustName.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckCustName.Name = "CheckCustName"
        Me.CheckCustName.Size = New System.Drawing.Size(101, 17)
        Me.CheckCustName.TabIndex = 11
        Me.CheckCustName.Text = "Customer Name"
        Me.CheckCustName.UseVisualStyleBackColor = True
        '
        'CheckCallType
        '
        Me.CheckCallType.AutoSize = True
        Me.CheckCallType.Location = New System.Drawing.Point(35, 251)
        Me.CheckCallType.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckCallType.Name = "CheckCallType"
        Me.CheckCallType.Size = New System.Drawing.Size(70, 17)
        Me.CheckCallType.TabIndex = 12
        Me.CheckCallType.Text = "Call Type"
        Me.CheckCallType.UseVisualStyleBackColor = True
        '
        'CheckLstUpdBy
        '
        Me.CheckLstUpdBy.AutoSize = True
        Me.CheckLstUpdBy.Location = New System.Drawing.Point(150, 142)
        Me.CheckLstUpdBy.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckLstUpdBy.Name = "CheckLstUpdBy"
        Me.CheckLstUpdBy.Size = New System.Drawing.Size(105, 17)
        Me.CheckLstUpdBy.TabIndex = 13
        Me.CheckLstUpdBy.Text = "Last Updated By"
        Me.CheckLstUpdBy.UseVisualStyleBackColor = True
        '
        'CheckLstUpdDt
        '
        Me.CheckLstUpdDt.AutoSize = True
        Me.CheckLstUpdDt.Location = New System.Drawing.Point(150, 164)
        Me.CheckLstUpdDt.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckLstUpdDt.Name = "CheckLstUpdDt"
        Me.CheckLstUpdDt.Size = New System.Drawing.Size(110, 17)
        Me.CheckLstUpdDt.TabIndex = 14
        Me.CheckLstUpdDt.Text = "Last Update Time"
        Me.CheckLstUpdDt.UseVisualStyleBackColor = True
        '
        'CheckOpenDate
        '
        Me.CheckOpenDate.AutoSize = True
        Me.CheckOpenDate.Location = New System.Drawing.Point(150, 186)
        Me.CheckOpenDate.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckOpenDate.Name = "CheckOpenDate"
        Me.CheckOpenDate.Size = New System.Drawing.Size(78, 17)
        Me.CheckOpenDate.TabIndex = 15
        Me.CheckOpenDate.Text = "Open Date"
        Me.CheckOpenDate.UseVisualStyleBackColor = True
        '
        'CheckTargetDate
        '
        Me.CheckTargetDate.AutoSize = True
        Me.CheckTargetDate.Location = New System.Drawing.Point(150, 208)
        Me.CheckTargetDate.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckTargetDate.Name = "CheckTargetDate"
        Me.CheckTargetDate.Size = New System.Drawing.Size(83, 17)
        Me.CheckTargetDate.TabIndex = 16
        Me.CheckTargetDate.Text = "Target Date"
        Me.CheckTargetDate.UseVisualStyleBackColor = True
        '
        'CheckDoc
        '
        Me.CheckDoc.AutoSize = True
        Me.CheckDoc.Location = New System.Drawing.Point(150, 252)
        Me.CheckDoc.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckDoc.Name = "CheckDoc"
        Me.CheckDoc.Size = New System.Drawing.Size(98, 17)
        Me.CheckDoc.TabIndex = 17
        Me.CheckDoc.Text = "Documentation"
        Me.CheckDoc.UseVisualStyleBackColor = True
        '
        'CheckDueDate
        '
        Me.CheckDueDate.AutoSize = True
        Me.CheckDueDate.Location = New System.Drawing.Point(150, 230)
        Me.CheckDueDate.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckDueDate.Name = "CheckDueDate"
        Me.CheckDueDate.Size = New System.Drawing.Size(72, 17)
        Me.CheckDueDate.TabIndex = 18
        Me.CheckDueDate.Text = "Due Date"
        Me.CheckDueDate.UseVisualStyleBackColor = True
        '
        'CheckMsg
        '
        Me.CheckMsg.AutoSize = True
        Me.CheckMsg.Location = New System.Drawing.Point(150, 274)
        Me.CheckMsg.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckMsg.Name = "CheckMsg"
        Me.CheckMsg.Size = New System.Drawing.Size(100, 17)
        Me.CheckMsg.TabIndex = 19
        Me.CheckMsg.Text = "Message Board"
        Me.CheckMsg.UseVisualStyleBackColor = True
        '
        'CheckProduct
        '
        Me.CheckProduct.AutoSize = True
        Me.CheckProduct.Enabled = False
        Me.CheckProduct.Location = New System.Drawing.Point(4, 48)
        Me.CheckProduct.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckProduct.Name = "CheckProduct"
        Me.CheckProduct.Size = New System.Drawing.Size(63, 17)
        Me.CheckProduct.TabIndex = 20
        Me.CheckProduct.Text = "Product"
        Me.CheckProduct.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckSev)
        Me.GroupBox1.Controls.Add(Me.CheckProduct)
        Me.GroupBox1.Controls.Add(Me.CheckCustName)
        Me.GroupBox1.Controls.Add(Me.CheckAbstract)
        Me.GroupBox1.Controls.Add(Me.CheckCallNumber)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 29)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(216, 92)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Required"
        '
        'CheckProdCat
        '
        Me.CheckProdCat.AutoSize = True
        Me.CheckProdCat.Location = New System.Drawing.Point(35, 272)
        Me.CheckProdCat.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckProdCat.Name = "CheckProdCat"
        Me.CheckProdCat.Size = New System.Drawing.Size(108, 17)
        Me.CheckProdCat.TabIndex = 22
        Me.CheckProdCat.Text = "Product Category"
        Me.CheckProdCat.UseVisualStyleBackColor = True
        '
        'CheckOpenedBy
        '
        Me.CheckOpenedBy.AutoSize = True
        Me.CheckOpenedBy.Location = New System.Drawing.Point(150, 295)
        Me.CheckOpenedBy.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckOpenedBy.Name = "CheckOpenedBy"
        Me.CheckOpenedBy.Size = New System.Drawing.Size(79, 17)
        Me.CheckOpenedBy.TabIndex = 23
        Me.CheckOpenedBy.Text = "Opened By"
        Me.CheckOpenedBy.UseVisualStyleBackColor = True
        '
        'CheckDevQtr
        '
        Me.CheckDevQtr.AutoSize = True
        Me.CheckDevQtr.Location = New System.Drawing.Point(35, 295)
        Me.CheckDevQtr.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckDevQtr.Name = "CheckDevQtr"
        Me.CheckDevQtr.Size = New System.Drawing.Size(56, 17)
        Me.CheckDevQtr.TabIndex = 24
        Me.CheckDevQtr.Text = "Parcel"
        Me.CheckDevQtr.UseVisualStyleBackColor = True
        '
        'HideColumns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 400)
        Me.Controls.Add(Me.CheckDevQtr)
        Me.Controls.Add(Me.CheckOpenedBy)
        Me.Controls.Add(Me.CheckProdCat)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckMsg)
        Me.Controls.Add(Me.CheckDueDate)
        Me.Controls.Add(Me.CheckDoc)
        Me.Controls.Add(Me.CheckTargetDate)
        Me.Controls.Add(Me.CheckOpenDate)
        Me.Controls.Add(Me.CheckLstUpdDt)
        Me.Controls.Add(Me.CheckLstUpdBy)
        Me.Controls.Add(Me.CheckCallType)
        Me.Controls.Add(Me.CheckCustCon)
        Me.Controls.Add(Me.CheckSCID)
        Me.Controls.Add(Me.CheckBusy)
        Me.Controls.Add(Me.CheckNewCall)
        Me.Controls.Add(Me.CheckFiles)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "HideColumns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hide/Show Columns"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ButtonOK As Button
    Friend WithEvents CheckCallNumber As CheckBox
    Friend WithEvents ButtonReset As Button
    Friend WithEvents CheckSev As CheckBox
    Friend WithEvents CheckFiles As CheckBox
    Friend WithEvents CheckNewCall As CheckBox
    Friend WithEvents CheckBusy As CheckBox
    Friend WithEvents CheckSCID As CheckBox
    Friend WithEvents CheckAbstract As CheckBox
    Friend WithEvents CheckCustCon As CheckBox
    Friend WithEvents CheckCustName As CheckBox
    Friend WithEvents CheckCallType As CheckBox
    Friend WithEvents CheckLstUpdBy As CheckBox
    Friend WithEvents CheckLstUpdDt As CheckBox
    Friend WithEvents CheckOpenDate As CheckBox
    Friend WithEvents CheckTargetDate As CheckBox
    Friend WithEvents CheckDoc As CheckBox
    Friend WithEvents CheckDueDate As CheckBox
    Friend WithEvents CheckMsg As CheckBox
    Friend WithEvents CheckProduct As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckProdCat As CheckBox
    Friend WithEvents CheckOpenedBy As CheckBox
    Friend WithEvents CheckDevQtr As CheckBox
End Class
