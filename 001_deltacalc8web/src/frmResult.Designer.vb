<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public WithEvents lblCap0 As System.Windows.Forms.Label
    Public WithEvents lblVal0 As System.Windows.Forms.Label
    Public WithEvents lblCap1 As System.Windows.Forms.Label
    Public WithEvents lblVal1 As System.Windows.Forms.Label
    Public WithEvents lblCap2 As System.Windows.Forms.Label
    Public WithEvents lblVal2 As System.Windows.Forms.Label
    Public WithEvents lblCap3 As System.Windows.Forms.Label
    Public WithEvents lblVal3 As System.Windows.Forms.Label
    Public WithEvents lblCap4 As System.Windows.Forms.Label
    Public WithEvents lblVal4 As System.Windows.Forms.Label
    Public WithEvents lblCap5 As System.Windows.Forms.Label
    Public WithEvents lblVal5 As System.Windows.Forms.Label
    Public WithEvents lblCap6 As System.Windows.Forms.Label
    Public WithEvents lblVal6 As System.Windows.Forms.Label
    Public WithEvents lblCap7 As System.Windows.Forms.Label
    Public WithEvents lblVal7 As System.Windows.Forms.Label
    Public WithEvents lblCap8 As System.Windows.Forms.Label
    Public WithEvents lblVal8 As System.Windows.Forms.Label
    Public WithEvents lblCap9 As System.Windows.Forms.Label
    Public WithEvents lblVal9 As System.Windows.Forms.Label
    Public WithEvents lblCap10 As System.Windows.Forms.Label
    Public WithEvents lblVal10 As System.Windows.Forms.Label
    Public WithEvents lblCap11 As System.Windows.Forms.Label
    Public WithEvents lblVal11 As System.Windows.Forms.Label
    Public WithEvents lblCap12 As System.Windows.Forms.Label
    Public WithEvents lblVal12 As System.Windows.Forms.Label
    Public WithEvents lblCap13 As System.Windows.Forms.Label
    Public WithEvents lblVal13 As System.Windows.Forms.Label
    Public WithEvents lblCap14 As System.Windows.Forms.Label
    Public WithEvents lblVal14 As System.Windows.Forms.Label
    Public WithEvents lblCap15 As System.Windows.Forms.Label
    Public WithEvents lblVal15 As System.Windows.Forms.Label
    Public WithEvents lblCap16 As System.Windows.Forms.Label
    Public WithEvents lblVal16 As System.Windows.Forms.Label
    Public WithEvents lblCap17 As System.Windows.Forms.Label
    Public WithEvents lblVal17 As System.Windows.Forms.Label
    Public WithEvents lblCap18 As System.Windows.Forms.Label
    Public WithEvents lblVal18 As System.Windows.Forms.Label
    Public WithEvents lblCap19 As System.Windows.Forms.Label
    Public WithEvents lblVal19 As System.Windows.Forms.Label
    Public WithEvents lblCap20 As System.Windows.Forms.Label
    Public WithEvents lblVal20 As System.Windows.Forms.Label
    Public WithEvents lblCap21 As System.Windows.Forms.Label
    Public WithEvents lblVal21 As System.Windows.Forms.Label
    Public WithEvents lblCap22 As System.Windows.Forms.Label
    Public WithEvents lblVal22 As System.Windows.Forms.Label
    Public WithEvents lblCap23 As System.Windows.Forms.Label
    Public WithEvents lblVal23 As System.Windows.Forms.Label
    Public WithEvents lblCap24 As System.Windows.Forms.Label
    Public WithEvents lblVal24 As System.Windows.Forms.Label
    Public WithEvents lblCap25 As System.Windows.Forms.Label
    Public WithEvents lblVal25 As System.Windows.Forms.Label
    Public WithEvents lblCap26 As System.Windows.Forms.Label
    Public WithEvents lblVal26 As System.Windows.Forms.Label
    Public WithEvents lblCap27 As System.Windows.Forms.Label
    Public WithEvents lblVal27 As System.Windows.Forms.Label
    Public WithEvents lblCap28 As System.Windows.Forms.Label
    Public WithEvents lblVal28 As System.Windows.Forms.Label
    Public WithEvents lblCap29 As System.Windows.Forms.Label
    Public WithEvents lblVal29 As System.Windows.Forms.Label
    Public WithEvents lblCap30 As System.Windows.Forms.Label
    Public WithEvents lblVal30 As System.Windows.Forms.Label
    Public WithEvents lblCap31 As System.Windows.Forms.Label
    Public WithEvents lblVal31 As System.Windows.Forms.Label
    Public WithEvents lblCap32 As System.Windows.Forms.Label
    Public WithEvents lblVal32 As System.Windows.Forms.Label
    Public WithEvents cmdClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblCap0 = New System.Windows.Forms.Label()
        Me.lblVal0 = New System.Windows.Forms.Label()
        Me.lblCap1 = New System.Windows.Forms.Label()
        Me.lblVal1 = New System.Windows.Forms.Label()
        Me.lblCap2 = New System.Windows.Forms.Label()
        Me.lblVal2 = New System.Windows.Forms.Label()
        Me.lblCap3 = New System.Windows.Forms.Label()
        Me.lblVal3 = New System.Windows.Forms.Label()
        Me.lblCap4 = New System.Windows.Forms.Label()
        Me.lblVal4 = New System.Windows.Forms.Label()
        Me.lblCap5 = New System.Windows.Forms.Label()
        Me.lblVal5 = New System.Windows.Forms.Label()
        Me.lblCap6 = New System.Windows.Forms.Label()
        Me.lblVal6 = New System.Windows.Forms.Label()
        Me.lblCap7 = New System.Windows.Forms.Label()
        Me.lblVal7 = New System.Windows.Forms.Label()
        Me.lblCap8 = New System.Windows.Forms.Label()
        Me.lblVal8 = New System.Windows.Forms.Label()
        Me.lblCap9 = New System.Windows.Forms.Label()
        Me.lblVal9 = New System.Windows.Forms.Label()
        Me.lblCap10 = New System.Windows.Forms.Label()
        Me.lblVal10 = New System.Windows.Forms.Label()
        Me.lblCap11 = New System.Windows.Forms.Label()
        Me.lblVal11 = New System.Windows.Forms.Label()
        Me.lblCap12 = New System.Windows.Forms.Label()
        Me.lblVal12 = New System.Windows.Forms.Label()
        Me.lblCap13 = New System.Windows.Forms.Label()
        Me.lblVal13 = New System.Windows.Forms.Label()
        Me.lblCap14 = New System.Windows.Forms.Label()
        Me.lblVal14 = New System.Windows.Forms.Label()
        Me.lblCap15 = New System.Windows.Forms.Label()
        Me.lblVal15 = New System.Windows.Forms.Label()
        Me.lblCap16 = New System.Windows.Forms.Label()
        Me.lblVal16 = New System.Windows.Forms.Label()
        Me.lblCap17 = New System.Windows.Forms.Label()
        Me.lblVal17 = New System.Windows.Forms.Label()
        Me.lblCap18 = New System.Windows.Forms.Label()
        Me.lblVal18 = New System.Windows.Forms.Label()
        Me.lblCap19 = New System.Windows.Forms.Label()
        Me.lblVal19 = New System.Windows.Forms.Label()
        Me.lblCap20 = New System.Windows.Forms.Label()
        Me.lblVal20 = New System.Windows.Forms.Label()
        Me.lblCap21 = New System.Windows.Forms.Label()
        Me.lblVal21 = New System.Windows.Forms.Label()
        Me.lblCap22 = New System.Windows.Forms.Label()
        Me.lblVal22 = New System.Windows.Forms.Label()
        Me.lblCap23 = New System.Windows.Forms.Label()
        Me.lblVal23 = New System.Windows.Forms.Label()
        Me.lblCap24 = New System.Windows.Forms.Label()
        Me.lblVal24 = New System.Windows.Forms.Label()
        Me.lblCap25 = New System.Windows.Forms.Label()
        Me.lblVal25 = New System.Windows.Forms.Label()
        Me.lblCap26 = New System.Windows.Forms.Label()
        Me.lblVal26 = New System.Windows.Forms.Label()
        Me.lblCap27 = New System.Windows.Forms.Label()
        Me.lblVal27 = New System.Windows.Forms.Label()
        Me.lblCap28 = New System.Windows.Forms.Label()
        Me.lblVal28 = New System.Windows.Forms.Label()
        Me.lblCap29 = New System.Windows.Forms.Label()
        Me.lblVal29 = New System.Windows.Forms.Label()
        Me.lblCap30 = New System.Windows.Forms.Label()
        Me.lblVal30 = New System.Windows.Forms.Label()
        Me.lblCap31 = New System.Windows.Forms.Label()
        Me.lblVal31 = New System.Windows.Forms.Label()
        Me.lblCap32 = New System.Windows.Forms.Label()
        Me.lblVal32 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCap0
        '
        Me.lblCap0.Location = New System.Drawing.Point(8, 8)
        Me.lblCap0.Name = "lblCap0"
        Me.lblCap0.Size = New System.Drawing.Size(250, 17)
        Me.lblCap0.Tag = "1238"
        Me.lblCap0.Text = "lblCap0"
        '
        'lblVal0
        '
        Me.lblVal0.Location = New System.Drawing.Point(264, 8)
        Me.lblVal0.Name = "lblVal0"
        Me.lblVal0.Size = New System.Drawing.Size(380, 17)
        Me.lblVal0.Text = "-"
        '
        'lblCap1
        '
        Me.lblCap1.Location = New System.Drawing.Point(8, 26)
        Me.lblCap1.Name = "lblCap1"
        Me.lblCap1.Size = New System.Drawing.Size(250, 17)
        Me.lblCap1.Tag = "1239"
        Me.lblCap1.Text = "lblCap1"
        '
        'lblVal1
        '
        Me.lblVal1.Location = New System.Drawing.Point(264, 26)
        Me.lblVal1.Name = "lblVal1"
        Me.lblVal1.Size = New System.Drawing.Size(380, 17)
        Me.lblVal1.Text = "-"
        '
        'lblCap2
        '
        Me.lblCap2.Location = New System.Drawing.Point(8, 44)
        Me.lblCap2.Name = "lblCap2"
        Me.lblCap2.Size = New System.Drawing.Size(250, 17)
        Me.lblCap2.Tag = "1240"
        Me.lblCap2.Text = "lblCap2"
        '
        'lblVal2
        '
        Me.lblVal2.Location = New System.Drawing.Point(264, 44)
        Me.lblVal2.Name = "lblVal2"
        Me.lblVal2.Size = New System.Drawing.Size(380, 17)
        Me.lblVal2.Text = "-"
        '
        'lblCap3
        '
        Me.lblCap3.Location = New System.Drawing.Point(8, 62)
        Me.lblCap3.Name = "lblCap3"
        Me.lblCap3.Size = New System.Drawing.Size(250, 17)
        Me.lblCap3.Tag = "1241"
        Me.lblCap3.Text = "lblCap3"
        '
        'lblVal3
        '
        Me.lblVal3.Location = New System.Drawing.Point(264, 62)
        Me.lblVal3.Name = "lblVal3"
        Me.lblVal3.Size = New System.Drawing.Size(380, 17)
        Me.lblVal3.Text = "-"
        '
        'lblCap4
        '
        Me.lblCap4.Location = New System.Drawing.Point(8, 80)
        Me.lblCap4.Name = "lblCap4"
        Me.lblCap4.Size = New System.Drawing.Size(250, 17)
        Me.lblCap4.Tag = "1242"
        Me.lblCap4.Text = "lblCap4"
        '
        'lblVal4
        '
        Me.lblVal4.Location = New System.Drawing.Point(264, 80)
        Me.lblVal4.Name = "lblVal4"
        Me.lblVal4.Size = New System.Drawing.Size(380, 17)
        Me.lblVal4.Text = "-"
        '
        'lblCap5
        '
        Me.lblCap5.Location = New System.Drawing.Point(8, 98)
        Me.lblCap5.Name = "lblCap5"
        Me.lblCap5.Size = New System.Drawing.Size(250, 17)
        Me.lblCap5.Tag = "1243"
        Me.lblCap5.Text = "lblCap5"
        '
        'lblVal5
        '
        Me.lblVal5.Location = New System.Drawing.Point(264, 98)
        Me.lblVal5.Name = "lblVal5"
        Me.lblVal5.Size = New System.Drawing.Size(380, 17)
        Me.lblVal5.Text = "-"
        '
        'lblCap6
        '
        Me.lblCap6.Location = New System.Drawing.Point(8, 116)
        Me.lblCap6.Name = "lblCap6"
        Me.lblCap6.Size = New System.Drawing.Size(250, 17)
        Me.lblCap6.Tag = "1244"
        Me.lblCap6.Text = "lblCap6"
        '
        'lblVal6
        '
        Me.lblVal6.Location = New System.Drawing.Point(264, 116)
        Me.lblVal6.Name = "lblVal6"
        Me.lblVal6.Size = New System.Drawing.Size(380, 17)
        Me.lblVal6.Text = "-"
        '
        'lblCap7
        '
        Me.lblCap7.Location = New System.Drawing.Point(8, 134)
        Me.lblCap7.Name = "lblCap7"
        Me.lblCap7.Size = New System.Drawing.Size(250, 17)
        Me.lblCap7.Tag = "1245"
        Me.lblCap7.Text = "lblCap7"
        '
        'lblVal7
        '
        Me.lblVal7.Location = New System.Drawing.Point(264, 134)
        Me.lblVal7.Name = "lblVal7"
        Me.lblVal7.Size = New System.Drawing.Size(380, 17)
        Me.lblVal7.Text = "-"
        '
        'lblCap8
        '
        Me.lblCap8.Location = New System.Drawing.Point(8, 152)
        Me.lblCap8.Name = "lblCap8"
        Me.lblCap8.Size = New System.Drawing.Size(250, 17)
        Me.lblCap8.Tag = "1246"
        Me.lblCap8.Text = "lblCap8"
        '
        'lblVal8
        '
        Me.lblVal8.Location = New System.Drawing.Point(264, 152)
        Me.lblVal8.Name = "lblVal8"
        Me.lblVal8.Size = New System.Drawing.Size(380, 17)
        Me.lblVal8.Text = "-"
        '
        'lblCap9
        '
        Me.lblCap9.Location = New System.Drawing.Point(8, 170)
        Me.lblCap9.Name = "lblCap9"
        Me.lblCap9.Size = New System.Drawing.Size(250, 17)
        Me.lblCap9.Tag = "1247"
        Me.lblCap9.Text = "lblCap9"
        '
        'lblVal9
        '
        Me.lblVal9.Location = New System.Drawing.Point(264, 170)
        Me.lblVal9.Name = "lblVal9"
        Me.lblVal9.Size = New System.Drawing.Size(380, 17)
        Me.lblVal9.Text = "-"
        '
        'lblCap10
        '
        Me.lblCap10.Location = New System.Drawing.Point(8, 188)
        Me.lblCap10.Name = "lblCap10"
        Me.lblCap10.Size = New System.Drawing.Size(250, 17)
        Me.lblCap10.Tag = "1248"
        Me.lblCap10.Text = "lblCap10"
        '
        'lblVal10
        '
        Me.lblVal10.Location = New System.Drawing.Point(264, 188)
        Me.lblVal10.Name = "lblVal10"
        Me.lblVal10.Size = New System.Drawing.Size(380, 17)
        Me.lblVal10.Text = "-"
        '
        'lblCap11
        '
        Me.lblCap11.Location = New System.Drawing.Point(8, 206)
        Me.lblCap11.Name = "lblCap11"
        Me.lblCap11.Size = New System.Drawing.Size(250, 17)
        Me.lblCap11.Tag = "1249"
        Me.lblCap11.Text = "lblCap11"
        '
        'lblVal11
        '
        Me.lblVal11.Location = New System.Drawing.Point(264, 206)
        Me.lblVal11.Name = "lblVal11"
        Me.lblVal11.Size = New System.Drawing.Size(380, 17)
        Me.lblVal11.Text = "-"
        '
        'lblCap12
        '
        Me.lblCap12.Location = New System.Drawing.Point(8, 224)
        Me.lblCap12.Name = "lblCap12"
        Me.lblCap12.Size = New System.Drawing.Size(250, 17)
        Me.lblCap12.Tag = "1250"
        Me.lblCap12.Text = "lblCap12"
        '
        'lblVal12
        '
        Me.lblVal12.Location = New System.Drawing.Point(264, 224)
        Me.lblVal12.Name = "lblVal12"
        Me.lblVal12.Size = New System.Drawing.Size(380, 17)
        Me.lblVal12.Text = "-"
        '
        'lblCap13
        '
        Me.lblCap13.Location = New System.Drawing.Point(8, 242)
        Me.lblCap13.Name = "lblCap13"
        Me.lblCap13.Size = New System.Drawing.Size(250, 17)
        Me.lblCap13.Tag = "1251"
        Me.lblCap13.Text = "lblCap13"
        '
        'lblVal13
        '
        Me.lblVal13.Location = New System.Drawing.Point(264, 242)
        Me.lblVal13.Name = "lblVal13"
        Me.lblVal13.Size = New System.Drawing.Size(380, 17)
        Me.lblVal13.Text = "-"
        '
        'lblCap14
        '
        Me.lblCap14.Location = New System.Drawing.Point(8, 260)
        Me.lblCap14.Name = "lblCap14"
        Me.lblCap14.Size = New System.Drawing.Size(250, 17)
        Me.lblCap14.Tag = "1252"
        Me.lblCap14.Text = "lblCap14"
        '
        'lblVal14
        '
        Me.lblVal14.Location = New System.Drawing.Point(264, 260)
        Me.lblVal14.Name = "lblVal14"
        Me.lblVal14.Size = New System.Drawing.Size(380, 17)
        Me.lblVal14.Text = "-"
        '
        'lblCap15
        '
        Me.lblCap15.Location = New System.Drawing.Point(8, 278)
        Me.lblCap15.Name = "lblCap15"
        Me.lblCap15.Size = New System.Drawing.Size(250, 17)
        Me.lblCap15.Tag = "1253"
        Me.lblCap15.Text = "lblCap15"
        '
        'lblVal15
        '
        Me.lblVal15.Location = New System.Drawing.Point(264, 278)
        Me.lblVal15.Name = "lblVal15"
        Me.lblVal15.Size = New System.Drawing.Size(380, 17)
        Me.lblVal15.Text = "-"
        '
        'lblCap16
        '
        Me.lblCap16.Location = New System.Drawing.Point(8, 296)
        Me.lblCap16.Name = "lblCap16"
        Me.lblCap16.Size = New System.Drawing.Size(250, 17)
        Me.lblCap16.Tag = "1254"
        Me.lblCap16.Text = "lblCap16"
        '
        'lblVal16
        '
        Me.lblVal16.Location = New System.Drawing.Point(264, 296)
        Me.lblVal16.Name = "lblVal16"
        Me.lblVal16.Size = New System.Drawing.Size(380, 17)
        Me.lblVal16.Text = "-"
        '
        'lblCap17
        '
        Me.lblCap17.Location = New System.Drawing.Point(8, 314)
        Me.lblCap17.Name = "lblCap17"
        Me.lblCap17.Size = New System.Drawing.Size(250, 17)
        Me.lblCap17.Tag = "1255"
        Me.lblCap17.Text = "lblCap17"
        '
        'lblVal17
        '
        Me.lblVal17.Location = New System.Drawing.Point(264, 314)
        Me.lblVal17.Name = "lblVal17"
        Me.lblVal17.Size = New System.Drawing.Size(380, 17)
        Me.lblVal17.Text = "-"
        '
        'lblCap18
        '
        Me.lblCap18.Location = New System.Drawing.Point(8, 332)
        Me.lblCap18.Name = "lblCap18"
        Me.lblCap18.Size = New System.Drawing.Size(250, 17)
        Me.lblCap18.Tag = "1256"
        Me.lblCap18.Text = "lblCap18"
        '
        'lblVal18
        '
        Me.lblVal18.Location = New System.Drawing.Point(264, 332)
        Me.lblVal18.Name = "lblVal18"
        Me.lblVal18.Size = New System.Drawing.Size(380, 17)
        Me.lblVal18.Text = "-"
        '
        'lblCap19
        '
        Me.lblCap19.Location = New System.Drawing.Point(8, 350)
        Me.lblCap19.Name = "lblCap19"
        Me.lblCap19.Size = New System.Drawing.Size(250, 17)
        Me.lblCap19.Tag = "1257"
        Me.lblCap19.Text = "lblCap19"
        '
        'lblVal19
        '
        Me.lblVal19.Location = New System.Drawing.Point(264, 350)
        Me.lblVal19.Name = "lblVal19"
        Me.lblVal19.Size = New System.Drawing.Size(380, 17)
        Me.lblVal19.Text = "-"
        '
        'lblCap20
        '
        Me.lblCap20.Location = New System.Drawing.Point(8, 368)
        Me.lblCap20.Name = "lblCap20"
        Me.lblCap20.Size = New System.Drawing.Size(250, 17)
        Me.lblCap20.Tag = "1275"
        Me.lblCap20.Text = "lblCap20"
        '
        'lblVal20
        '
        Me.lblVal20.Location = New System.Drawing.Point(264, 368)
        Me.lblVal20.Name = "lblVal20"
        Me.lblVal20.Size = New System.Drawing.Size(380, 17)
        Me.lblVal20.Text = "-"
        '
        'lblCap21
        '
        Me.lblCap21.Location = New System.Drawing.Point(8, 386)
        Me.lblCap21.Name = "lblCap21"
        Me.lblCap21.Size = New System.Drawing.Size(250, 17)
        Me.lblCap21.Tag = "1258"
        Me.lblCap21.Text = "lblCap21"
        '
        'lblVal21
        '
        Me.lblVal21.Location = New System.Drawing.Point(264, 386)
        Me.lblVal21.Name = "lblVal21"
        Me.lblVal21.Size = New System.Drawing.Size(380, 17)
        Me.lblVal21.Text = "-"
        '
        'lblCap22
        '
        Me.lblCap22.Location = New System.Drawing.Point(8, 404)
        Me.lblCap22.Name = "lblCap22"
        Me.lblCap22.Size = New System.Drawing.Size(250, 17)
        Me.lblCap22.Tag = "1259"
        Me.lblCap22.Text = "lblCap22"
        '
        'lblVal22
        '
        Me.lblVal22.Location = New System.Drawing.Point(264, 404)
        Me.lblVal22.Name = "lblVal22"
        Me.lblVal22.Size = New System.Drawing.Size(380, 17)
        Me.lblVal22.Text = "-"
        '
        'lblCap23
        '
        Me.lblCap23.Location = New System.Drawing.Point(8, 422)
        Me.lblCap23.Name = "lblCap23"
        Me.lblCap23.Size = New System.Drawing.Size(250, 17)
        Me.lblCap23.Tag = "1260"
        Me.lblCap23.Text = "lblCap23"
        '
        'lblVal23
        '
        Me.lblVal23.Location = New System.Drawing.Point(264, 422)
        Me.lblVal23.Name = "lblVal23"
        Me.lblVal23.Size = New System.Drawing.Size(380, 17)
        Me.lblVal23.Text = "-"
        '
        'lblCap24
        '
        Me.lblCap24.Location = New System.Drawing.Point(8, 440)
        Me.lblCap24.Name = "lblCap24"
        Me.lblCap24.Size = New System.Drawing.Size(250, 17)
        Me.lblCap24.Tag = "1261"
        Me.lblCap24.Text = "lblCap24"
        '
        'lblVal24
        '
        Me.lblVal24.Location = New System.Drawing.Point(264, 440)
        Me.lblVal24.Name = "lblVal24"
        Me.lblVal24.Size = New System.Drawing.Size(380, 17)
        Me.lblVal24.Text = "-"
        '
        'lblCap25
        '
        Me.lblCap25.Location = New System.Drawing.Point(8, 458)
        Me.lblCap25.Name = "lblCap25"
        Me.lblCap25.Size = New System.Drawing.Size(250, 17)
        Me.lblCap25.Tag = "1267"
        Me.lblCap25.Text = "lblCap25"
        '
        'lblVal25
        '
        Me.lblVal25.Location = New System.Drawing.Point(264, 458)
        Me.lblVal25.Name = "lblVal25"
        Me.lblVal25.Size = New System.Drawing.Size(380, 17)
        Me.lblVal25.Text = "-"
        '
        'lblCap26
        '
        Me.lblCap26.Location = New System.Drawing.Point(8, 476)
        Me.lblCap26.Name = "lblCap26"
        Me.lblCap26.Size = New System.Drawing.Size(250, 17)
        Me.lblCap26.Tag = "1268"
        Me.lblCap26.Text = "lblCap26"
        '
        'lblVal26
        '
        Me.lblVal26.Location = New System.Drawing.Point(264, 476)
        Me.lblVal26.Name = "lblVal26"
        Me.lblVal26.Size = New System.Drawing.Size(380, 17)
        Me.lblVal26.Text = "-"
        '
        'lblCap27
        '
        Me.lblCap27.Location = New System.Drawing.Point(8, 494)
        Me.lblCap27.Name = "lblCap27"
        Me.lblCap27.Size = New System.Drawing.Size(250, 17)
        Me.lblCap27.Tag = "1269"
        Me.lblCap27.Text = "lblCap27"
        '
        'lblVal27
        '
        Me.lblVal27.Location = New System.Drawing.Point(264, 494)
        Me.lblVal27.Name = "lblVal27"
        Me.lblVal27.Size = New System.Drawing.Size(380, 17)
        Me.lblVal27.Text = "-"
        '
        'lblCap28
        '
        Me.lblCap28.Location = New System.Drawing.Point(8, 512)
        Me.lblCap28.Name = "lblCap28"
        Me.lblCap28.Size = New System.Drawing.Size(250, 17)
        Me.lblCap28.Tag = "1270"
        Me.lblCap28.Text = "lblCap28"
        '
        'lblVal28
        '
        Me.lblVal28.Location = New System.Drawing.Point(264, 512)
        Me.lblVal28.Name = "lblVal28"
        Me.lblVal28.Size = New System.Drawing.Size(380, 17)
        Me.lblVal28.Text = "-"
        '
        'lblCap29
        '
        Me.lblCap29.Location = New System.Drawing.Point(8, 530)
        Me.lblCap29.Name = "lblCap29"
        Me.lblCap29.Size = New System.Drawing.Size(250, 17)
        Me.lblCap29.Tag = "1276"
        Me.lblCap29.Text = "lblCap29"
        '
        'lblVal29
        '
        Me.lblVal29.Location = New System.Drawing.Point(264, 530)
        Me.lblVal29.Name = "lblVal29"
        Me.lblVal29.Size = New System.Drawing.Size(380, 17)
        Me.lblVal29.Text = "-"
        '
        'lblCap30
        '
        Me.lblCap30.Location = New System.Drawing.Point(8, 548)
        Me.lblCap30.Name = "lblCap30"
        Me.lblCap30.Size = New System.Drawing.Size(250, 17)
        Me.lblCap30.Tag = "1271"
        Me.lblCap30.Text = "lblCap30"
        '
        'lblVal30
        '
        Me.lblVal30.Location = New System.Drawing.Point(264, 548)
        Me.lblVal30.Name = "lblVal30"
        Me.lblVal30.Size = New System.Drawing.Size(380, 17)
        Me.lblVal30.Text = "-"
        '
        'lblCap31
        '
        Me.lblCap31.Location = New System.Drawing.Point(8, 566)
        Me.lblCap31.Name = "lblCap31"
        Me.lblCap31.Size = New System.Drawing.Size(250, 17)
        Me.lblCap31.Tag = "1272"
        Me.lblCap31.Text = "lblCap31"
        '
        'lblVal31
        '
        Me.lblVal31.Location = New System.Drawing.Point(264, 566)
        Me.lblVal31.Name = "lblVal31"
        Me.lblVal31.Size = New System.Drawing.Size(380, 17)
        Me.lblVal31.Text = "-"
        '
        'lblCap32
        '
        Me.lblCap32.Location = New System.Drawing.Point(8, 584)
        Me.lblCap32.Name = "lblCap32"
        Me.lblCap32.Size = New System.Drawing.Size(250, 17)
        Me.lblCap32.Tag = "1273"
        Me.lblCap32.Text = "lblCap32"
        '
        'lblVal32
        '
        Me.lblVal32.Location = New System.Drawing.Point(264, 584)
        Me.lblVal32.Name = "lblVal32"
        Me.lblVal32.Size = New System.Drawing.Size(380, 17)
        Me.lblVal32.Text = "-"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(552, 610)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(89, 25)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Tag = "1274"
        Me.cmdClose.Text = "Close"
        '
        'frmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(652, 643)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblCap0)
        Me.Controls.Add(Me.lblVal0)
        Me.Controls.Add(Me.lblCap1)
        Me.Controls.Add(Me.lblVal1)
        Me.Controls.Add(Me.lblCap2)
        Me.Controls.Add(Me.lblVal2)
        Me.Controls.Add(Me.lblCap3)
        Me.Controls.Add(Me.lblVal3)
        Me.Controls.Add(Me.lblCap4)
        Me.Controls.Add(Me.lblVal4)
        Me.Controls.Add(Me.lblCap5)
        Me.Controls.Add(Me.lblVal5)
        Me.Controls.Add(Me.lblCap6)
        Me.Controls.Add(Me.lblVal6)
        Me.Controls.Add(Me.lblCap7)
        Me.Controls.Add(Me.lblVal7)
        Me.Controls.Add(Me.lblCap8)
        Me.Controls.Add(Me.lblVal8)
        Me.Controls.Add(Me.lblCap9)
        Me.Controls.Add(Me.lblVal9)
        Me.Controls.Add(Me.lblCap10)
        Me.Controls.Add(Me.lblVal10)
        Me.Controls.Add(Me.lblCap11)
        Me.Controls.Add(Me.lblVal11)
        Me.Controls.Add(Me.lblCap12)
        Me.Controls.Add(Me.lblVal12)
        Me.Controls.Add(Me.lblCap13)
        Me.Controls.Add(Me.lblVal13)
        Me.Controls.Add(Me.lblCap14)
        Me.Controls.Add(Me.lblVal14)
        Me.Controls.Add(Me.lblCap15)
        Me.Controls.Add(Me.lblVal15)
        Me.Controls.Add(Me.lblCap16)
        Me.Controls.Add(Me.lblVal16)
        Me.Controls.Add(Me.lblCap17)
        Me.Controls.Add(Me.lblVal17)
        Me.Controls.Add(Me.lblCap18)
        Me.Controls.Add(Me.lblVal18)
        Me.Controls.Add(Me.lblCap19)
        Me.Controls.Add(Me.lblVal19)
        Me.Controls.Add(Me.lblCap20)
        Me.Controls.Add(Me.lblVal20)
        Me.Controls.Add(Me.lblCap21)
        Me.Controls.Add(Me.lblVal21)
        Me.Controls.Add(Me.lblCap22)
        Me.Controls.Add(Me.lblVal22)
        Me.Controls.Add(Me.lblCap23)
        Me.Controls.Add(Me.lblVal23)
        Me.Controls.Add(Me.lblCap24)
        Me.Controls.Add(Me.lblVal24)
        Me.Controls.Add(Me.lblCap25)
        Me.Controls.Add(Me.lblVal25)
        Me.Controls.Add(Me.lblCap26)
        Me.Controls.Add(Me.lblVal26)
        Me.Controls.Add(Me.lblCap27)
        Me.Controls.Add(Me.lblVal27)
        Me.Controls.Add(Me.lblCap28)
        Me.Controls.Add(Me.lblVal28)
        Me.Controls.Add(Me.lblCap29)
        Me.Controls.Add(Me.lblVal29)
        Me.Controls.Add(Me.lblCap30)
        Me.Controls.Add(Me.lblVal30)
        Me.Controls.Add(Me.lblCap31)
        Me.Controls.Add(Me.lblVal31)
        Me.Controls.Add(Me.lblCap32)
        Me.Controls.Add(Me.lblVal32)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1237"
        Me.Text = "frmResult"
        Me.ResumeLayout(False)
    End Sub
End Class
