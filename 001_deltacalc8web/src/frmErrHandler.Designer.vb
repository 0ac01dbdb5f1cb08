<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrHandler
	Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents fraProtocol As System.Windows.Forms.GroupBox
	Public WithEvents cmdWWWErr As System.Windows.Forms.Button
	Public WithEvents cmdSaveErr As System.Windows.Forms.Button
	Public WithEvents cmdEMailErr As System.Windows.Forms.Button
	Public WithEvents cmdPrintErrr As System.Windows.Forms.Button
	Public WithEvents fraContinue As System.Windows.Forms.GroupBox
	Public WithEvents cmdRepeat As System.Windows.Forms.Button
	Public WithEvents cmdGotoNext As System.Windows.Forms.Button
	Public WithEvents cmdExitProc As System.Windows.Forms.Button
	Public WithEvents cmdQuitApp As System.Windows.Forms.Button
	Public WithEvents fraErrorDesc As System.Windows.Forms.GroupBox
	Public WithEvents lblErrNoTitle As System.Windows.Forms.Label
	Public WithEvents lblErrModTitle As System.Windows.Forms.Label
	Public WithEvents lblErrProcTitle As System.Windows.Forms.Label
	Public WithEvents lblErrLineTitle As System.Windows.Forms.Label
	Public WithEvents lblErrNo As System.Windows.Forms.Label
	Public WithEvents lblErrMod As System.Windows.Forms.Label
	Public WithEvents lblErrProc As System.Windows.Forms.Label
	Public WithEvents lblErrLine As System.Windows.Forms.Label
	Public WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents PrintDoc As System.Drawing.Printing.PrintDocument
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrHandler))
        Me.fraProtocol = New System.Windows.Forms.GroupBox()
        Me.cmdWWWErr = New System.Windows.Forms.Button()
        Me.cmdSaveErr = New System.Windows.Forms.Button()
        Me.cmdEMailErr = New System.Windows.Forms.Button()
        Me.cmdPrintErrr = New System.Windows.Forms.Button()
        Me.fraContinue = New System.Windows.Forms.GroupBox()
        Me.cmdRepeat = New System.Windows.Forms.Button()
        Me.cmdGotoNext = New System.Windows.Forms.Button()
        Me.cmdExitProc = New System.Windows.Forms.Button()
        Me.cmdQuitApp = New System.Windows.Forms.Button()
        Me.fraErrorDesc = New System.Windows.Forms.GroupBox()
        Me.lblErrLine = New System.Windows.Forms.Label()
        Me.lblErrProc = New System.Windows.Forms.Label()
        Me.lblErrMod = New System.Windows.Forms.Label()
        Me.lblErrNoTitle = New System.Windows.Forms.Label()
        Me.lblErrModTitle = New System.Windows.Forms.Label()
        Me.lblErrProcTitle = New System.Windows.Forms.Label()
        Me.lblErrLineTitle = New System.Windows.Forms.Label()
        Me.lblErrNo = New System.Windows.Forms.Label()
        Me.lblComment = New System.Windows.Forms.Label()
        Me.PrintDoc = New System.Drawing.Printing.PrintDocument()
        Me.fraProtocol.SuspendLayout()
        Me.fraContinue.SuspendLayout()
        Me.fraErrorDesc.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraProtocol
        '
        Me.fraProtocol.BackColor = System.Drawing.SystemColors.Control
        Me.fraProtocol.Controls.Add(Me.cmdWWWErr)
        Me.fraProtocol.Controls.Add(Me.cmdSaveErr)
        Me.fraProtocol.Controls.Add(Me.cmdEMailErr)
        Me.fraProtocol.Controls.Add(Me.cmdPrintErrr)
        Me.fraProtocol.ForeColor = System.Drawing.Color.Black
        Me.fraProtocol.Location = New System.Drawing.Point(1, 181)
        Me.fraProtocol.Name = "fraProtocol"
        Me.fraProtocol.Padding = New System.Windows.Forms.Padding(0)
        Me.fraProtocol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraProtocol.Size = New System.Drawing.Size(481, 49)
        Me.fraProtocol.TabIndex = 19
        Me.fraProtocol.TabStop = False
        Me.fraProtocol.Text = "Error Protocol..."
        '
        'cmdWWWErr
        '
        Me.cmdWWWErr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWWWErr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWWWErr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWWWErr.Location = New System.Drawing.Point(376, 16)
        Me.cmdWWWErr.Name = "cmdWWWErr"
        Me.cmdWWWErr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWWWErr.Size = New System.Drawing.Size(89, 25)
        Me.cmdWWWErr.TabIndex = 15
        Me.cmdWWWErr.Text = "&WWW"
        Me.cmdWWWErr.UseVisualStyleBackColor = False
        '
        'cmdSaveErr
        '
        Me.cmdSaveErr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveErr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveErr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveErr.Location = New System.Drawing.Point(136, 16)
        Me.cmdSaveErr.Name = "cmdSaveErr"
        Me.cmdSaveErr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveErr.Size = New System.Drawing.Size(89, 25)
        Me.cmdSaveErr.TabIndex = 13
        Me.cmdSaveErr.Text = "&Save"
        Me.cmdSaveErr.UseVisualStyleBackColor = False
        '
        'cmdEMailErr
        '
        Me.cmdEMailErr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEMailErr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEMailErr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEMailErr.Location = New System.Drawing.Point(256, 16)
        Me.cmdEMailErr.Name = "cmdEMailErr"
        Me.cmdEMailErr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEMailErr.Size = New System.Drawing.Size(89, 25)
        Me.cmdEMailErr.TabIndex = 14
        Me.cmdEMailErr.Text = "&EMail"
        Me.cmdEMailErr.UseVisualStyleBackColor = False
        '
        'cmdPrintErrr
        '
        Me.cmdPrintErrr.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintErrr.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrintErrr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrintErrr.Location = New System.Drawing.Point(16, 16)
        Me.cmdPrintErrr.Name = "cmdPrintErrr"
        Me.cmdPrintErrr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrintErrr.Size = New System.Drawing.Size(89, 25)
        Me.cmdPrintErrr.TabIndex = 12
        Me.cmdPrintErrr.Text = "&Print"
        Me.cmdPrintErrr.UseVisualStyleBackColor = False
        '
        'fraContinue
        '
        Me.fraContinue.BackColor = System.Drawing.SystemColors.Control
        Me.fraContinue.Controls.Add(Me.cmdRepeat)
        Me.fraContinue.Controls.Add(Me.cmdGotoNext)
        Me.fraContinue.Controls.Add(Me.cmdExitProc)
        Me.fraContinue.Controls.Add(Me.cmdQuitApp)
        Me.fraContinue.ForeColor = System.Drawing.Color.Black
        Me.fraContinue.Location = New System.Drawing.Point(1, 236)
        Me.fraContinue.Name = "fraContinue"
        Me.fraContinue.Padding = New System.Windows.Forms.Padding(0)
        Me.fraContinue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraContinue.Size = New System.Drawing.Size(481, 57)
        Me.fraContinue.TabIndex = 20
        Me.fraContinue.TabStop = False
        Me.fraContinue.Text = "How to continue ..."
        '
        'cmdRepeat
        '
        Me.cmdRepeat.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRepeat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRepeat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRepeat.Location = New System.Drawing.Point(16, 16)
        Me.cmdRepeat.Name = "cmdRepeat"
        Me.cmdRepeat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRepeat.Size = New System.Drawing.Size(89, 33)
        Me.cmdRepeat.TabIndex = 19
        Me.cmdRepeat.Text = "Repeat"
        Me.cmdRepeat.UseVisualStyleBackColor = False
        '
        'cmdGotoNext
        '
        Me.cmdGotoNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGotoNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGotoNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGotoNext.Location = New System.Drawing.Point(136, 16)
        Me.cmdGotoNext.Name = "cmdGotoNext"
        Me.cmdGotoNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGotoNext.Size = New System.Drawing.Size(89, 33)
        Me.cmdGotoNext.TabIndex = 20
        Me.cmdGotoNext.Text = "Goto Next"
        Me.cmdGotoNext.UseVisualStyleBackColor = False
        '
        'cmdExitProc
        '
        Me.cmdExitProc.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExitProc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExitProc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExitProc.Location = New System.Drawing.Point(256, 16)
        Me.cmdExitProc.Name = "cmdExitProc"
        Me.cmdExitProc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExitProc.Size = New System.Drawing.Size(89, 33)
        Me.cmdExitProc.TabIndex = 21
        Me.cmdExitProc.Text = "Exit Procedure"
        Me.cmdExitProc.UseVisualStyleBackColor = False
        '
        'cmdQuitApp
        '
        Me.cmdQuitApp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQuitApp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQuitApp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQuitApp.Location = New System.Drawing.Point(376, 16)
        Me.cmdQuitApp.Name = "cmdQuitApp"
        Me.cmdQuitApp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQuitApp.Size = New System.Drawing.Size(89, 33)
        Me.cmdQuitApp.TabIndex = 22
        Me.cmdQuitApp.Text = "Quit Application"
        Me.cmdQuitApp.UseVisualStyleBackColor = False
        '
        'fraErrorDesc
        '
        Me.fraErrorDesc.BackColor = System.Drawing.SystemColors.Control
        Me.fraErrorDesc.Controls.Add(Me.lblErrLine)
        Me.fraErrorDesc.Controls.Add(Me.lblErrProc)
        Me.fraErrorDesc.Controls.Add(Me.lblErrMod)
        Me.fraErrorDesc.Controls.Add(Me.lblErrNoTitle)
        Me.fraErrorDesc.Controls.Add(Me.lblErrModTitle)
        Me.fraErrorDesc.Controls.Add(Me.lblErrProcTitle)
        Me.fraErrorDesc.Controls.Add(Me.lblErrLineTitle)
        Me.fraErrorDesc.Controls.Add(Me.lblErrNo)
        Me.fraErrorDesc.ForeColor = System.Drawing.Color.Black
        Me.fraErrorDesc.Location = New System.Drawing.Point(1, 49)
        Me.fraErrorDesc.Name = "fraErrorDesc"
        Me.fraErrorDesc.Padding = New System.Windows.Forms.Padding(0)
        Me.fraErrorDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraErrorDesc.Size = New System.Drawing.Size(481, 126)
        Me.fraErrorDesc.TabIndex = 21
        Me.fraErrorDesc.TabStop = False
        Me.fraErrorDesc.Text = "Error Description:"
        '
        'lblErrLine
        '
        Me.lblErrLine.AutoSize = True
        Me.lblErrLine.BackColor = System.Drawing.Color.White
        Me.lblErrLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErrLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrLine.Location = New System.Drawing.Point(136, 93)
        Me.lblErrLine.Name = "lblErrLine"
        Me.lblErrLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrLine.Size = New System.Drawing.Size(52, 15)
        Me.lblErrLine.TabIndex = 10
        Me.lblErrLine.Text = "lblErrLine"
        '
        'lblErrProc
        '
        Me.lblErrProc.AutoSize = True
        Me.lblErrProc.BackColor = System.Drawing.Color.White
        Me.lblErrProc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErrProc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrProc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrProc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrProc.Location = New System.Drawing.Point(315, 75)
        Me.lblErrProc.Name = "lblErrProc"
        Me.lblErrProc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrProc.Size = New System.Drawing.Size(54, 15)
        Me.lblErrProc.TabIndex = 8
        Me.lblErrProc.Text = "lblErrProc"
        '
        'lblErrMod
        '
        Me.lblErrMod.AutoSize = True
        Me.lblErrMod.BackColor = System.Drawing.Color.White
        Me.lblErrMod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErrMod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrMod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrMod.Location = New System.Drawing.Point(136, 54)
        Me.lblErrMod.Name = "lblErrMod"
        Me.lblErrMod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrMod.Size = New System.Drawing.Size(53, 15)
        Me.lblErrMod.TabIndex = 6
        Me.lblErrMod.Text = "lblErrMod"
        '
        'lblErrNoTitle
        '
        Me.lblErrNoTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblErrNoTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrNoTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrNoTitle.Location = New System.Drawing.Point(64, 16)
        Me.lblErrNoTitle.Name = "lblErrNoTitle"
        Me.lblErrNoTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrNoTitle.Size = New System.Drawing.Size(65, 17)
        Me.lblErrNoTitle.TabIndex = 3
        Me.lblErrNoTitle.Text = "Error No:"
        '
        'lblErrModTitle
        '
        Me.lblErrModTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblErrModTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrModTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrModTitle.Location = New System.Drawing.Point(65, 54)
        Me.lblErrModTitle.Name = "lblErrModTitle"
        Me.lblErrModTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrModTitle.Size = New System.Drawing.Size(65, 17)
        Me.lblErrModTitle.TabIndex = 5
        Me.lblErrModTitle.Text = "Module:"
        '
        'lblErrProcTitle
        '
        Me.lblErrProcTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblErrProcTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrProcTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrProcTitle.Location = New System.Drawing.Point(65, 73)
        Me.lblErrProcTitle.Name = "lblErrProcTitle"
        Me.lblErrProcTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrProcTitle.Size = New System.Drawing.Size(65, 17)
        Me.lblErrProcTitle.TabIndex = 7
        Me.lblErrProcTitle.Text = "Procedure:"
        '
        'lblErrLineTitle
        '
        Me.lblErrLineTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblErrLineTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrLineTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrLineTitle.Location = New System.Drawing.Point(65, 93)
        Me.lblErrLineTitle.Name = "lblErrLineTitle"
        Me.lblErrLineTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrLineTitle.Size = New System.Drawing.Size(65, 17)
        Me.lblErrLineTitle.TabIndex = 9
        Me.lblErrLineTitle.Text = "Line No:"
        '
        'lblErrNo
        '
        Me.lblErrNo.BackColor = System.Drawing.Color.White
        Me.lblErrNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErrNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblErrNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblErrNo.Location = New System.Drawing.Point(136, 16)
        Me.lblErrNo.Name = "lblErrNo"
        Me.lblErrNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblErrNo.Size = New System.Drawing.Size(339, 33)
        Me.lblErrNo.TabIndex = 4
        Me.lblErrNo.Text = "lblErrNo"
        '
        'lblComment
        '
        Me.lblComment.BackColor = System.Drawing.Color.LightGreen
        Me.lblComment.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComment.ForeColor = System.Drawing.Color.Red
        Me.lblComment.Location = New System.Drawing.Point(1, 0)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComment.Size = New System.Drawing.Size(481, 57)
        Me.lblComment.TabIndex = 22
        Me.lblComment.Text = "lblComment"
        '
        'frmErrHandler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 305)
        Me.Controls.Add(Me.fraProtocol)
        Me.Controls.Add(Me.fraErrorDesc)
        Me.Controls.Add(Me.fraContinue)
        Me.Controls.Add(Me.lblComment)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmErrHandler"
        Me.Text = "Deltacalc8web - Error Handling"
        Me.fraProtocol.ResumeLayout(False)
        Me.fraContinue.ResumeLayout(False)
        Me.fraErrorDesc.ResumeLayout(False)
        Me.fraErrorDesc.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
