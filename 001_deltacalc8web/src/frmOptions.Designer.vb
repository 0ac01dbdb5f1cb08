<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
    Public WithEvents lblUserName As System.Windows.Forms.Label
    Public WithEvents txtUserName As System.Windows.Forms.TextBox
    Public WithEvents lblRegistrierung As System.Windows.Forms.Label
    Public WithEvents txtRegistrierung As System.Windows.Forms.TextBox
    Public WithEvents lblHint As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblRegistrierung = New System.Windows.Forms.Label()
        Me.txtRegistrierung = New System.Windows.Forms.TextBox()
        Me.lblHint = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblUserName
        '
        Me.lblUserName.Location = New System.Drawing.Point(12, 15)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(130, 20)
        Me.lblUserName.TabIndex = 0
        Me.lblUserName.Tag = "1317"
        Me.lblUserName.Text = "Benutzername:"
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(148, 12)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(240, 20)
        Me.txtUserName.TabIndex = 1
        '
        'lblRegistrierung
        '
        Me.lblRegistrierung.Location = New System.Drawing.Point(12, 45)
        Me.lblRegistrierung.Name = "lblRegistrierung"
        Me.lblRegistrierung.Size = New System.Drawing.Size(130, 20)
        Me.lblRegistrierung.TabIndex = 2
        Me.lblRegistrierung.Tag = "1318"
        Me.lblRegistrierung.Text = "Registrierungscode:"
        '
        'txtRegistrierung
        '
        Me.txtRegistrierung.Location = New System.Drawing.Point(148, 42)
        Me.txtRegistrierung.Name = "txtRegistrierung"
        Me.txtRegistrierung.Size = New System.Drawing.Size(240, 20)
        Me.txtRegistrierung.TabIndex = 3
        '
        'lblHint
        '
        Me.lblHint.Location = New System.Drawing.Point(12, 74)
        Me.lblHint.Name = "lblHint"
        Me.lblHint.Size = New System.Drawing.Size(376, 32)
        Me.lblHint.TabIndex = 4
        Me.lblHint.Tag = "1321"
        Me.lblHint.Text = "Ohne gültigen Registrierungscode läuft das Programm als DEMOVERSION."
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(214, 112)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 25)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Tag = "1319"
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(304, 112)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(84, 25)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Tag = "1320"
        Me.cmdCancel.Text = "Abbrechen"
        '
        'frmOptions
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(400, 149)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblRegistrierung)
        Me.Controls.Add(Me.txtRegistrierung)
        Me.Controls.Add(Me.lblHint)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "1316"
        Me.Text = "Eigenschaften"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
