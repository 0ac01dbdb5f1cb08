' Handles the form's value-lookup button, the update menu items and the medium selection. The
' lookup click checks the pressure and temperature fields, passes them and the chosen medium to a
' clsDetermineValues worker on its own thread, then spins a DoEvents loop that reads the worker's
' status whenever vrmTmrTick is set. On each reading it copies blank density, density and
' viscosity results, or error texts, into labels and the shared vrg* fields, CalcDetermineError
' and vrgDetermineError. The loop ends after four handled ticks, or at once after a status of 3 or
' -1 is processed. The menu handlers toggle and save the automatic version check, or run a check
' now and offer to open the new version's location.
Imports System.Text
Imports System.Threading
Imports mlwebcrawl


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnGetValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetValues.Click
        Dim vrlcStartUrl As String = "http://www.wolframalpha.com/input/?i="

        ' The timer stays off until the worker has been started, so no tick is taken while inputs
        ' are still being checked.
        tmrCheckTime.Enabled = False
        ' With a 5000 ms interval and a limit of four handled ticks, the wait is about 20 seconds
        ' if one tick raises vrmTmrTick once.
        tmrCheckTime.Interval = 5000

        Dim vrlcSamples As Integer = 0
        Dim vrlcDoDetThread As Thread
        Dim vrlcTmpPress As Double
        Dim vrlcTmpTemp As String
        Dim vrlcTmpStandardPress As Double
        Dim vrlcTmpStandardTemp As Double
        Dim vrlcMainStatus As Integer
        'new
        '====================================================================================
        'start thread for class
        Dim vrlcDTClass As New clsDetermineValues

        ' The thread is created before the fields are checked, so on an empty field it is never
        ' started and is simply dropped with the handler.
        vrlcDoDetThread = New Thread(AddressOf vrlcDTClass.doDetermine)
        '=====================================================================================
        vrlcTmpTemp = txtStandardCalcTemp.Text
        str_check(vrlcTmpTemp)
        vrlcTmpStandardTemp = Val(vrlcTmpTemp)
        vrlcTmpTemp = txtStandardCalcPress.Text
        str_check(vrlcTmpTemp)
        vrlcTmpStandardPress = Val(vrlcTmpTemp)

        ' The original colour is kept in a form field so that both early exits and the normal end
        ' can restore it.
        vrmBackColor = btnGetValues.BackColor

        btnGetValues.BackColor = Color.BlueViolet

        ' Results and the shared values are reset before each run, and the error flag starts as
        ' True, so a run that never gets a usable status leaves "***" and a raised error flag.
        lblDensityResult.Text = "***"
        lblBlankDensity.Text = "***"
        lblViscosityResult.Text = "***"
        lblError.Text = "Determine values - please wait"
        vrgViscosityResult = 0
        vrgDensityResult = 0
        vrgBlankResult = 0
        CalcDetermineError = ""
        vrgDetermineError = True
        vrlcTmpPress = 0
        vrlcTmpTemp = 0

        ' Pressure, then temperature, must be non-empty; the first empty one sets the message,
        ' restores the button colour and leaves without starting the worker.
        If Text16.Text <> "" Then

        Else
            CalcDetermineError = "Pressure field is empty!"
            lblError.Text = "Pressure field is empty!"
            btnGetValues.BackColor = vrmBackColor
            Exit Sub
        End If
        If Text17.Text <> "" Then

        Else
            CalcDetermineError = "Temperature field is empty!"
            lblError.Text = "Temperature field is empty!"
            btnGetValues.BackColor = vrmBackColor
            Exit Sub
        End If
        ' Repainting here makes the "***" placeholders and the wait text appear before the busy
        ' loop begins.
        Me.Refresh()
        '====================================================================================
        vrlcDTClass.setPressure(Text16.Text)
        vrlcDTClass.setDegC(Text17.Text)
        vrlcDTClass.setStandardPressure(txtStandardCalcPress.Text)
        vrlcDTClass.setStandardDegC(txtStandardCalcTemp.Text)        'set medium
        ' The worker gets the raw field text, not the Val-parsed numbers. A medium must be
        ' selected, because SelectedItem is Nothing otherwise and the ToString call then throws.
        vrlcDTClass.setMedium(cmbMedium.SelectedItem.ToString)
        '=======================================================================================
        'start thread
        vrlcDoDetThread.Name = "DetermineThread"
        vrlcDoDetThread.Start()

        ' The timer is enabled only after Start, so polling never begins before the worker runs.
        tmrCheckTime.Enabled = True

        ' Clearing the flag after enabling the timer drops any tick left over from an earlier run.
        vrmTmrTick = False
        vrlcMainStatus = 0
        'check status 
        Do
            ' DoEvents keeps the message loop running, so the form repaints and events such as
            ' timer ticks are dispatched while this handler spins.
            Application.DoEvents()
            ' Work happens only when the flag is set, and it is cleared at once so each raised
            ' flag counts as one sample.
            If vrmTmrTick = True Then
                vrmTmrTick = False
                vrlcSamples += 1
                ' Status 1 means only blank density is read, 2 adds density and 3 adds viscosity.
                ' 0 does nothing, so four zero readings end the loop with the placeholders still
                ' shown.
                vrlcMainStatus = vrlcDTClass.getStatus
                If vrlcMainStatus > 0 Then
                    Select Case vrlcMainStatus
                        Case 1
                            ' The blank-density step decides vrgDetermineError afresh, to False or
                            ' True. The later steps only write "No Error" while it is still False
                            ' and only set it to True, so any error from these steps sticks and
                            ' the last error text stays in lblError.
                            If vrlcDTClass.BLANK_ERROR = False Then
                                lblBlankDensity.Text = vrlcDTClass.getBlankResult
                                vrgBlankResult = vrlcDTClass.getBlankResult
                                lblError.Text = "No Error"
                                vrgDetermineError = False
                            Else
                                lblBlankDensity.Text = "***"
                                vrgBlankResult = 0
                                lblError.Text = "Error getting blank density!"
                                CalcDetermineError = "Error getting blank density!"
                                vrgDetermineError = True
                            End If

                        ' A status of 2 repeats the blank step and then reads density; the loop
                        ' continues until status 3 or -1 arrives, or the sample count reaches
                        ' four.
                        Case 2
                            If vrlcDTClass.BLANK_ERROR = False Then
                                lblBlankDensity.Text = vrlcDTClass.getBlankResult
                                vrgBlankResult = vrlcDTClass.getBlankResult

                                lblError.Text = "No Error"
                                vrgDetermineError = False
                            Else
                                lblBlankDensity.Text = "***"
                                vrgBlankResult = 0
                                lblError.Text = "Error getting blank density!"
                                CalcDetermineError = "Error getting blank density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.DENSITY_ERROR = False Then
                                lblDensityResult.Text = vrlcDTClass.getDensityResult
                                vrgDensityResult = vrlcDTClass.getDensityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                            Else
                                lblDensityResult.Text = "***"
                                vrgDensityResult = 0
                                lblError.Text = "Error getting density!"
                                CalcDetermineError = "Error getting density!"
                                vrgDetermineError = True
                            End If
                        ' A status of 3 reads all three values. It then forces the sample count to
                        ' 4 whatever the viscosity outcome, ending the loop on this tick.
                        Case 3
                            If vrlcDTClass.BLANK_ERROR = False Then
                                lblBlankDensity.Text = vrlcDTClass.getBlankResult
                                vrgBlankResult = vrlcDTClass.getBlankResult
                                lblError.Text = "No Error"
                                vrgDetermineError = False
                            Else
                                lblBlankDensity.Text = "***"
                                vrgBlankResult = 0
                                lblError.Text = "Error getting blank density!"
                                CalcDetermineError = "Error getting blank density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.DENSITY_ERROR = False Then
                                lblDensityResult.Text = vrlcDTClass.getDensityResult
                                vrgDensityResult = vrlcDTClass.getDensityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"

                            Else
                                lblDensityResult.Text = "***"
                                vrgDensityResult = 0
                                lblError.Text = "Error getting density!"
                                CalcDetermineError = "Error getting density!"
                                vrgDetermineError = True

                            End If
                            If vrlcDTClass.VISCOSITY_ERROR = False Then
                                lblViscosityResult.Text = vrlcDTClass.getViscosityResult
                                vrgViscosityResult = vrlcDTClass.getViscosityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                                ' Setting the count to 4 ends the loop here. For example, statuses
                                ' 1, 2 and 3 on three ticks stop after the third tick instead of
                                ' waiting for a fourth.
                                vrlcSamples = 4
                            Else
                                lblViscosityResult.Text = "***"
                                vrgViscosityResult = 0
                                lblError.Text = "Error getting viscosity!"
                                ' The stored message differs from the label text: it adds "Assume
                                ' viscosity." while the label shows only the error.
                                CalcDetermineError = "Error getting viscosity! Assume viscosity."
                                vrgDetermineError = True
                                vrlcSamples = 4

                            End If
                        Case -1 Or vrlcSamples = 4

                            If vrlcDTClass.BLANK_ERROR = False Then

                                lblBlankDensity.Text = vrlcDTClass.getBlankResult
                                vrgBlankResult = vrlcDTClass.getBlankResult
                                lblError.Text = "No Error"
                                vrgDetermineError = False
                            Else
                                lblBlankDensity.Text = "***"
                                vrgBlankResult = 0
                                lblError.Text = "Error getting blank density!"
                                CalcDetermineError = "Error getting blank density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.DENSITY_ERROR = False Then
                                lblDensityResult.Text = vrlcDTClass.getDensityResult
                                vrgDensityResult = vrlcDTClass.getDensityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                            Else
                                lblDensityResult.Text = "***"
                                vrgDensityResult = 0
                                lblError.Text = "Error getting density!"
                                CalcDetermineError = "Error getting density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.VISCOSITY_ERROR = False Then
                                lblViscosityResult.Text = vrlcDTClass.getViscosityResult
                                vrgViscosityResult = vrlcDTClass.getViscosityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                                vrlcSamples = 4
                            Else
                                lblViscosityResult.Text = "***"
                                vrgViscosityResult = 0
                                lblError.Text = "Error getting viscosity!"
                                CalcDetermineError = "Error getting viscosity! Assume viscosity."
                                vrgDetermineError = True
                                vrlcSamples = 4

                            End If

                    End Select
                Else

                    ' Statuses of zero or below reach here, and only -1 is acted on; it reports
                    ' whatever the worker holds for all three values and ends the loop.
                    Select Case vrlcMainStatus

                        Case -1
                            If vrlcDTClass.BLANK_ERROR = False Then

                                lblBlankDensity.Text = vrlcDTClass.getBlankResult
                                vrgBlankResult = vrlcDTClass.getBlankResult
                                lblError.Text = "No Error"
                                vrgDetermineError = False
                            Else
                                lblBlankDensity.Text = "***"
                                vrgBlankResult = 0
                                lblError.Text = "Error getting blank density!"
                                CalcDetermineError = "Error getting blank density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.DENSITY_ERROR = False Then
                                lblDensityResult.Text = vrlcDTClass.getDensityResult
                                vrgDensityResult = vrlcDTClass.getDensityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                            Else
                                lblDensityResult.Text = "***"
                                vrgDensityResult = 0
                                lblError.Text = "Error getting density!"
                                CalcDetermineError = "Error getting density!"
                                vrgDetermineError = True
                            End If
                            If vrlcDTClass.VISCOSITY_ERROR = False Then
                                lblViscosityResult.Text = vrlcDTClass.getViscosityResult
                                vrgViscosityResult = vrlcDTClass.getViscosityResult
                                If vrgDetermineError = False Then lblError.Text = "No Error"
                                ' As with status 3, both outcomes of the viscosity step end the
                                ' loop.
                                vrlcSamples = 4
                            Else
                                lblViscosityResult.Text = "***"
                                vrgViscosityResult = 0
                                lblError.Text = "Error getting viscosity!"
                                CalcDetermineError = "Error getting viscosity! Assume viscosity."
                                vrgDetermineError = True
                                vrlcSamples = 4

                            End If
                    End Select


                End If
                ' Repainting after each handled tick shows the newest values even while the loop
                ' keeps running.
                Me.Refresh()

            End If




        Loop Until vrlcSamples = 4
        ' The timer is stopped as soon as the loop ends, so no further ticks are counted after
        ' this run.
        tmrCheckTime.Enabled = False


        btnGetValues.BackColor = vrmBackColor
        ' The worker is aborted only when its state includes SuspendRequested; in any other state
        ' it is left to finish on its own.
        If (vrlcDoDetThread.ThreadState And ThreadState.SuspendRequested) = ThreadState.SuspendRequested Then
            vrlcDoDetThread.Abort()

        End If

        ' The thread's delegate still refers to the instance, so clearing this local does not stop
        ' a worker that is still running.
        vrlcDTClass = Nothing

    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdateAutoCheck.Click

        ' The menu check mark and versionAutoCheck are always flipped together, and the new
        ' setting is saved on every click.
        If mnuUpdateAutoCheck.Checked = True Then
            versionAutoCheck = False
            mnuUpdateAutoCheck.Checked = False
            saveAutoCheckSettings()

        Else
            versionAutoCheck = True
            mnuUpdateAutoCheck.Checked = True
            saveAutoCheckSettings()

        End If
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdateCheckNow.Click
        ' The check's result is kept in the shared flag and cleared again once the user has been
        ' asked, whatever the answer.
        vrgNewVersionExists = fncgCheckForVersion()

        Dim VRLCResult As Integer

        If vrgNewVersionExists = True Then
            ' The resource key is built as "str" plus the offset plus 1841 or 1842. The + binds
            ' before the &, so an offset of 10000 gives "str11841" for the text and "str11842" for
            ' the caption.
            VRLCResult = MsgBox(My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1841), vbYesNo, My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1842))
            vrgNewVersionExists = False

            If VRLCResult = vbYes Then
                ' The "Open" verb on a URL hands it to the default browser.
                ShellExecute(Me.Handle.ToInt32, "Open", "http://" & vrgNewVersionLocation, "", "", SW_SHOWNORMAL)
            End If
        End If
        '============================================================================================================================
    End Sub
    Private Sub cmbMedium_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMedium.SelectedIndexChanged

        ' The raw index is stored even when it is -1 (no selection). Only indices 20 through 40
        ' change the standard temperature, so index 20 sets "20", while index 41 keeps whatever
        ' temperature was there before.
        MediumMediumDetermined = cmbMedium.SelectedIndex
        'temperature for all liquids is 20 deg
        If MediumMediumDetermined > 19 And MediumMediumDetermined < 41 Then ' liquids

            txtStandardCalcTemp.Text = 20

        End If
    End Sub

    ''' <summary>
    ''' These handlers are wired by Handles but have empty bodies, so their events currently have no
    ''' effect on the form.
    ''' </summary>
    Private Sub _SSTab1_TabPage0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _SSTab1_TabPage0.Click

    End Sub
    Private Sub cmbConfField_20_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConfField_20.SelectedValueChanged

    End Sub

    Private Sub txtCodeDisplay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodeDisplay.TextChanged

    End Sub

    Private Sub MainMenu1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub
End Class
