<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
#Region "Vom Windows Form-Designer generierter Code "

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblVersionCaption As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label
    Public WithEvents lblUserCaption As System.Windows.Forms.Label
    Public WithEvents lblUser As System.Windows.Forms.Label
    Public WithEvents lblStatus As System.Windows.Forms.Label
    Public WithEvents cmdClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersionCaption = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblUserCaption = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(336, 28)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "deltacalc 8 web"
        '
        'lblVersionCaption
        '
        Me.lblVersionCaption.Location = New System.Drawing.Point(12, 50)
        Me.lblVersionCaption.Name = "lblVersionCaption"
        Me.lblVersionCaption.Size = New System.Drawing.Size(100, 20)
        Me.lblVersionCaption.TabIndex = 1
        Me.lblVersionCaption.Tag = "1014"
        Me.lblVersionCaption.Text = "Version:"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(118, 50)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(230, 20)
        Me.lblVersion.TabIndex = 2
        '
        'lblUserCaption
        '
        Me.lblUserCaption.Location = New System.Drawing.Point(12, 74)
        Me.lblUserCaption.Name = "lblUserCaption"
        Me.lblUserCaption.Size = New System.Drawing.Size(100, 20)
        Me.lblUserCaption.TabIndex = 3
        Me.lblUserCaption.Tag = "1015"
        Me.lblUserCaption.Text = "Benutzer:"
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(118, 74)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(230, 20)
        Me.lblUser.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 100)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(336, 20)
        Me.lblStatus.TabIndex = 5
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(264, 128)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(84, 25)
        Me.cmdClose.TabIndex = 6
        Me.cmdClose.Tag = "1018"
        Me.cmdClose.Text = "Schließen"
        '
        'frmAbout
        '
        Me.AcceptButton = Me.cmdClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(360, 165)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblVersionCaption)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblUserCaption)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "1013"
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
