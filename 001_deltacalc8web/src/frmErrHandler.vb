Public Class frmErrHandler
    ' Constants declaration
    '
    Const ErrRepEMail As String = "support@vendor.example"
    Const ErrRepWWW As String = "www.vendor.example"
    Const ErrRepComment As String = "Please report this error to - Example Instruments GmbH "

    ' Constant declaration for printing
    '
    Dim pFontBig As New Font("Arial", 24, FontStyle.Bold)
    Dim pFontNormal As New Font("Arial", 9, FontStyle.Regular)
    Dim pFontNormal7 As New Font("Arial", 7, FontStyle.Regular)
    Dim pFontBold11 As New Font("Arial", 11, FontStyle.Bold)
    Dim pFontBoldUnder9 As New Font("Arial", 9, FontStyle.Bold Or FontStyle.Underline)
    Dim pFontBold9 As New Font("Arial", 9, FontStyle.Bold)
    Dim pFontBold7 As New Font("Arial", 7, FontStyle.Bold)
    Dim pFontNormal16 As New Font("Arial", 16, FontStyle.Regular)
    Dim pFontNormal10 As New Font("Arial", 10, FontStyle.Regular)
    Dim pFormFeed As String = Chr(12)
    Dim pPenB1 As New Pen(Color.Black, 1)
    Dim pPenBDot1 As New Pen(Color.Black, 1)

    ''' <summary>
    ''' Created on first access and reused on later accesses, so every caller shares one dialog; a
    ''' closed and disposed one is replaced by a new one.
    ''' </summary>
    Public Shared m_DefInstance As frmErrHandler

    Public Shared ReadOnly Property DefInstance() As frmErrHandler
        Get
            If m_DefInstance Is Nothing OrElse m_DefInstance.IsDisposed Then m_DefInstance = New frmErrHandler()
            Return m_DefInstance
        End Get
    End Property

    ''' <summary>
    ''' The four choice buttons set vrgErrCont to cngRepeatCommand, cngNextCommand, cngExitProc or
    ''' cngQuitApp before closing. The dialog passes the choice back only through this value, not
    ''' through DialogResult.
    ''' </summary>
    Private Sub cmdRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRepeat.Click
        ' Error Handling User Choice Action: Repeat The Process
        vrgErrCont = cngRepeatCommand
        ' Dismiss the dialog box.
        Me.Close()
    End Sub

    Private Sub cmdGotoNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGotoNext.Click
        ' Error Handling User Choice Action: Goto Next Function
        vrgErrCont = cngNextCommand
        ' Dismiss the dialog box.
        Me.Close()
    End Sub

    Private Sub cmdExitProc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitProc.Click
        ' Error Handling User Choice Action: Exit Procedure
        vrgErrCont = cngExitProc
        ' Dismiss the dialog box.
        Me.Close()
    End Sub

    Private Sub cmdQuitApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuitApp.Click
        ' Error Handling User Choice Action: Quit Application
        vrgErrCont = cngQuitApp
        ' Dismiss the dialog box
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the global Err object, so the form must be loaded while Err still holds the failing
    ''' error. Err.Erl is 0 when the failing line carries no line number.
    ''' </summary>
    Private Sub frmErrHandler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display the Error Information
        lblErrNo.Text = Err.Description
        lblErrLine.Text = Err.Erl
        lblErrMod.Text = Err.Source
        lblComment.Text = ErrRepComment
    End Sub

    Private Sub cmdPrintErrr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintErrr.Click
        Dim pPrintDlg As New PrintDialog()
        With pPrintDlg
            .Document = (PrintDoc)
            If .ShowDialog() = DialogResult.OK Then PrintDoc.Print()
        End With
    End Sub

    ''' <summary>
    ''' Positions are fractions of the printable area. For a height of 1000, the title is at 125 and
    ''' the text lines are at 200, 215, 230, 245 and 260, 15 units apart. The report always fits on
    ''' one page.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDoc.PrintPage
        ' Get Page Setttings
        Dim iPrintWidth As Int32
        Dim iPrintHeigth As Int32
        Dim iPrintLeft As Int32
        Dim iPrintTop As Int32
        With PrintDoc.DefaultPageSettings
            iPrintWidth = .PrintableArea.Width
            iPrintHeigth = .PrintableArea.Height
            iPrintLeft = .Margins.Left
            iPrintTop = .Margins.Top
        End With
        Dim iPosX As Int32
        Dim iPosY As Int32

        ' Draw Page
        iPosX = 0.05 * iPrintWidth
        iPosY = 0.125 * iPrintHeigth
        e.Graphics.DrawString("Deltacalc8web - Error Report", pFontBig, Brushes.Black, iPosX, iPosY)

        iPosX = 0.05 * iPrintWidth
        iPosY = 0.2 * iPrintHeigth
        e.Graphics.DrawString(lblComment.Text, pFontNormal, Brushes.Black, iPosX, iPosY)

        iPosX = 0.05 * iPrintWidth
        iPosY = 0.215 * iPrintHeigth
        e.Graphics.DrawString("Error #: " & Err.Number, pFontBold9, Brushes.Black, iPosX, iPosY)

        iPosX = 0.05 * iPrintWidth
        iPosY = 0.23 * iPrintHeigth
        e.Graphics.DrawString("Error Description: " & Err.Description, pFontBold9, Brushes.Black, iPosX, iPosY)

        iPosX = 0.05 * iPrintWidth
        iPosY = 0.245 * iPrintHeigth
        e.Graphics.DrawString("Error Line: " & Err.Erl, pFontBold9, Brushes.Black, iPosX, iPosY)

        iPosX = 0.05 * iPrintWidth
        iPosY = 0.26 * iPrintHeigth
        e.Graphics.DrawString("Error Source: " & Err.Source, pFontBold9, Brushes.Black, iPosX, iPosY)

        ' No More Pages in Rapport
        e.HasMorePages = False
    End Sub

    Private Sub cmdEMailErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEMailErr.Click
        Dim pErrMail As String

        pErrMail = "mailto:" & ErrRepEMail & "?cc= &bcc= &subject=Deltacalc8web - Error Reporting &body="
        ' %0D%0A is an encoded CR LF, so each field starts a new line in the mail body.
        pErrMail = pErrMail & Uri.EscapeDataString(lblComment.Text) & "%0D%0A" & "Error #: " & Err.Number
        pErrMail = pErrMail & "%0D%0AError description: " & Uri.EscapeDataString(Err.Description)
        pErrMail = pErrMail & "%0D%0AError line: " & Err.Erl & "%0D%0A"
        pErrMail = pErrMail & "Error source: " & Uri.EscapeDataString(Err.Source) & "%0D%0A"

        ' Opening a mailto address hands it to the default mail program.
        ShellExecute(Me.Handle.ToInt32, "Open", pErrMail, vbNullString, vbNullString, SW_SHOWNORMAL)
    End Sub

    Private Sub cmdSaveErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveErr.Click
        Dim pErrFile As String
        Dim pErrFileNo As Short



        Dim pErrRep As String


        pErrRep = "Deltacalc8web - Error Reporting" & vbCrLf
        pErrRep = pErrRep & lblComment.Text & vbCrLf & "Error #: " & Err.Number
        pErrRep = pErrRep & vbCrLf & "Error description: " & Err.Description
        pErrRep = pErrRep & vbCrLf & "Error line: " & Err.Erl & vbCrLf
        pErrRep = pErrRep & "Error source: " & Err.Source & vbCrLf

        pErrFile = My.Application.Info.DirectoryPath
        ' Adds the separator only when missing, so a root folder like "C:\" does not get a doubled
        ' backslash.
        If Microsoft.VisualBasic.Right(pErrFile, 1) <> "\" Then pErrFile = pErrFile & "\"
        pErrFile = pErrFile & My.Application.Info.AssemblyName & ".ERR"

        pErrFileNo = FreeFile()
        ' Output mode replaces any earlier file, so only the latest report is kept. Where the program
        ' folder cannot be written to, the report goes to the user's documents folder.
        Try
            FileOpen(pErrFileNo, pErrFile, OpenMode.Output)
        Catch ex As Exception
            pErrFile = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & My.Application.Info.AssemblyName & ".ERR"
            FileOpen(pErrFileNo, pErrFile, OpenMode.Output)
        End Try
        PrintLine(pErrFileNo, pErrRep)
        FileClose(pErrFileNo)

        MsgBox("Error protocol was written to file: '" & pErrFile & "' !")
    End Sub

    Private Sub cmdWWWErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWWWErr.Click
        Dim pErrRep As String

        pErrRep = "Deltacalc8web - Error Reporting" & vbCrLf
        pErrRep = pErrRep & lblComment.Text & vbCrLf & "Error #: " & Err.Number
        pErrRep = pErrRep & vbCrLf & "Error description: " & Err.Description
        pErrRep = pErrRep & vbCrLf & "Error line: " & Err.Erl & vbCrLf
        pErrRep = pErrRep & "Error source: " & Err.Source & vbCrLf

        ' The report goes to the clipboard before the web page opens, so the user can paste it
        ' there.
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(pErrRep)

        ShellExecute(Me.Handle.ToInt32, "Open", ErrRepWWW, "", "", SW_SHOWNORMAL)
    End Sub
End Class
