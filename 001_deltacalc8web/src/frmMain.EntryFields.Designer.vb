Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents txtValueEntry_0 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_1 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_2 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_3 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_4 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_5 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_6 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_7 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_8 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_9 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_10 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_11 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_12 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_13 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_14 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_15 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_16 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_17 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_18 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_19 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_20 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_21 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_22 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_23 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_24 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_25 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_26 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_27 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_28 As System.Windows.Forms.TextBox
    Public WithEvents txtValueEntry_29 As System.Windows.Forms.TextBox
    Public WithEvents lblEntryInfo_0 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_1 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_2 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_3 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_4 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_5 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_6 As System.Windows.Forms.Label
    Public WithEvents lblEntryInfo_7 As System.Windows.Forms.Label
End Class
