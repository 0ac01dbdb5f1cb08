Option Strict Off
Option Explicit On

Module modUIHandling
    Private Const cnmMod As String = "modUIHandling"
    ' The resource number each tooltip held at the first LoadResstrings, which replaces it with its
    ' text; a language switch reads the number from here.
    Private mapToolTipRes As New Dictionary(Of System.Windows.Forms.Control, Integer)

    ''' <summary>
    ''' reload all resource names to control in given form
    ''' iterates through every control on the form and assigns them text from the resource file based on current tags in forms
    ''' </summary>
    ''' <param name="frm">form containing the controls to be translated</param>
    Public Sub LoadResstrings(ByRef frm As System.Windows.Forms.Form)
        'replaces control properties (caption, tooltip, etc) with values from Resources file
        Dim ctl As System.Windows.Forms.Control
        Dim ctlName As String
        Dim fntForm As System.Drawing.Font
        Dim frmCtrls As clsGetFormControls

        Dim tempList As List(Of System.Windows.Forms.Control)
        frmCtrls = New clsGetFormControls(frm)
        tempList = frmCtrls.getControls()

        ' The handler is switched on after the control list is built, so errors in
        ' clsGetFormControls are not routed to fngErrHandle.
        If vrgUseErrHandle Then On Error GoTo fngErrHandle

        'Try form - may fail if text property is read-only or there is no text property
        If Val(frm.Tag) Then
            ' Val returns 0 for an empty or non-numeric Tag, and 0 counts as False, so a form
            ' without a numeric Tag keeps its text. A Tag of "0" is skipped as well.
            frm.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(frm.Tag)))
        End If

        'Remember form font - in some cases, the individual control change etc. change the forms font
        fntForm = frm.Font

        'cycle thru every control on form
        For Each ctl In tempList
            ctlName = TypeName(ctl)
            'Change tooltips to that control contains
            ' A tooltip that holds a resource number (on any control) is remembered by its number,
            ' since the call replaces the number with the translated text.
            If Not mapToolTipRes.ContainsKey(ctl) AndAlso Val(frmMain.m_DefInstance.ToolTip1.GetToolTip(ctl)) Then mapToolTipRes(ctl) = Val(frmMain.m_DefInstance.ToolTip1.GetToolTip(ctl))
            If mapToolTipRes.ContainsKey(ctl) Then frmMain.m_DefInstance.ToolTip1.SetToolTip(ctl, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + mapToolTipRes(ctl))))
            Select Case ctlName
                Case "TextBox", "ComboBox"
                    ' Their tooltips are handled above.
                Case "Label"
                    ' Labels get the font saved before the loop, so a change made while other
                    ' controls are processed does not carry over to them.
                    ctl.Font = fntForm
                    If Val(ctl.Tag) Then
                        ' The key is "str" plus the language offset plus the Tag. With an offset
                        ' of 10000 and a Tag of "1012", the key is "str11012".
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "MenuStrip"
                    ctl.Font = fntForm
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "TabControl"
                    ctl.Font = fntForm
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "TabPage"
                    ctl.Font = fntForm
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "ToolStrip"
                    ctl.Font = fntForm
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "Button"
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "Panel"
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "GroupBox"
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "RadioButton"
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case "CheckBox"
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
                Case Else
                    If Val(ctl.Tag) Then
                        ctl.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(ctl.Tag)))
                    End If
            End Select
        Next

        On Error GoTo 0
        Exit Sub

fngErrHandle:

        ' cngRepeatCommand repeats the failing statement, cngNextCommand continues after it, and
        ' cngExitProc leaves the sub. Any other
        ' result falls through and also leaves the sub.
        Select Case fngErrHandler(cnmMod, "LoadResstrings")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Resume Next
            Case cngExitProc
                Err.Clear()
                On Error GoTo 0
                Exit Sub

        End Select

        On Error GoTo 0

    End Sub

    '------------------------------------------------------------------------
    ' Procedure:    LoadSubMenuResstrings
    ' Date:         13.09.2005
    ' DateR:        13.09.2005
    ' Description:  handles all the drop down children of the subMenu
    '               item and calls itself recursively if necessary
    '-------------------------------------------------------------------------
    ''' <summary>
    ''' replaces caption in current child and loops though resources to replace current menu items based on their tags
    ''' </summary>
    ''' <param name="mnuSub">current menu item</param>
    Private Sub LoadSubMenuResstrings(ByVal mnuSub As System.Windows.Forms.ToolStripMenuItem)
        Dim intCounter As Integer

        For intCounter = 0 To mnuSub.DropDownItems.Count - 1
            If mnuSub.HasDropDownItems Then
                ' Recursion happens only when the child's own Tag is nonzero. The child is passed
                ' as a ToolStripMenuItem, so a tagged child of another item type would fail the
                ' conversion. A child's sub-items are translated before the child's own text.
                If Val(mnuSub.DropDownItems(intCounter).Tag) Then LoadSubMenuResstrings(mnuSub.DropDownItems(intCounter))
            End If
            If Val(mnuSub.DropDownItems(intCounter).Tag) Then
                mnuSub.DropDownItems(intCounter).Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(mnuSub.DropDownItems(intCounter).Tag)))
            End If
        Next

    End Sub

    ''' <summary>
    ''' handles all main menu items. loops to parse the resource file and set the current menu item caption with its associated resource value
    ''' </summary>
    ''' <param name="mnuMainMenu">current instance of the main menu</param>
    Public Sub LoadMenuRestrings(ByRef mnuMainMenu As System.Windows.Forms.MenuStrip)
        Dim mnuItem As System.Windows.Forms.ToolStripMenuItem

        If vrgUseErrHandle Then On Error GoTo fngErrHandle

        For Each mnuItem In mnuMainMenu.Items
            ' For Each converts every top-level item to ToolStripMenuItem, so any other item type
            ' in the strip raises an error into the handler.
            If Val(mnuItem.Tag) Then
                mnuItem.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + Val(mnuItem.Tag)))
            End If
            If mnuItem.HasDropDownItems Then
                'Sub menus: loop thru all
                LoadSubMenuResstrings(mnuItem)
            End If
        Next
        On Error GoTo 0
        Exit Sub

fngErrHandle:
        Select Case fngErrHandler(cnmMod, "LoadMenuRestrings")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Resume Next
            Case cngExitProc
                Err.Clear()
                On Error GoTo 0
                Exit Sub

        End Select

        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Reload Items in selection Combos 
    ''' when selecting another language the order and content of the items in the selection combos have to be refreshed
    ''' thats done here by looping through the items collection
    ''' </summary>
    Public Sub ReloadUIItems()
        Dim inti As Integer

        If vrgUseErrHandle Then On Error GoTo fngErrHandle

        With frmMain.DefInstance
            .txtTypeDesc.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1832))
            .cmdCopyKey.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1833))
            .lblDrawings.Text = My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1834))

            'Titles for decimals in all Combos
            .Combo1.Items.Clear()
            For inti = 0 To 9
                ' Item i uses key offset + 1069 + i, so item 3 reads offset + 1072. The stored
                ' index must lie in 0..9, or setting SelectedIndex throws.
                .Combo1.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1069)))
            Next
            ' Setting SelectedIndex restores the stored choice after the refill. It can also raise
            ' the combo's SelectedIndexChanged event while the other lists are still being
            ' rebuilt.
            .Combo1.SelectedIndex = MediumMedium

            'Primary Element Type
            .Combo2.Items.Clear()
            For inti = 0 To 14
                ' Items 0..14 come from the block offset + 1085..1099. The two construction types
                ' are appended at 15 and 16, so dpelementPrimaerelementTyp must lie in 0..16.
                .Combo2.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1085)))
            Next
            .Combo2.Items.Insert(15, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1583)))    'diaphragm (construction types)
            .Combo2.Items.Insert(16, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + 1584)))    'gas jet nozzle
            .Combo2.SelectedIndex = dpelementPrimaerelementTyp

            'pipe sizes
            .Combo3.Items.Clear()
            For inti = 0 To 22
                ' There are 23 entries here, keys offset + 1420..1442, so dpelementRohrDN must lie
                ' in 0..22.
                .Combo3.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1420)))
            Next
            .Combo3.SelectedIndex = dpelementRohrDN

            'pipe pressures
            .Combo4.Items.Clear()
            For inti = 0 To 7
                .Combo4.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1450)))
            Next
            .Combo4.SelectedIndex = dpelementRohrPN

            'primary pipe material
            .Combo5.Items.Clear()
            For inti = 0 To 9
                ' Add and Insert give the same order here because the list was just cleared and
                ' items are added in sequence.
                .Combo5.Items.Add(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1110)))
            Next
            .Combo5.SelectedIndex = dpelementMaterialRohrleitung

            'diaphragm materials
            .Combo6.Items.Clear()
            For inti = 0 To 6
                .Combo6.Items.Add(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1101)))
            Next
            .Combo6.SelectedIndex = dpelementMaterialPrimaerelement

            'diaphragm connections
            .Combo7.Items.Clear()
            For inti = 0 To 9
                .Combo7.Items.Add(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1130)))
            Next
            .Combo7.SelectedIndex = dpelementDpAnschluesse

            'diaphgragm integrated pressure tap
            .Combo12.Items.Clear()
            For inti = 0 To 4
                .Combo12.Items.Add(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1150)))
            Next
            .Combo12.SelectedIndex = dpelementIntegriertePTAufnahme

            'dp element installation (construction)
            .Combo13.Items.Clear()
            For inti = 0 To 7
                .Combo13.Items.Add(My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1570)))
            Next
            .Combo13.SelectedIndex = dpelementEinbauform


            'Flow Data Q unit
            .Combo8.Items.Clear()
            For inti = 0 To 7
                .Combo8.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1180)))
            Next
            .Combo8.SelectedIndex = flowdataQunit

            'Flow Data p unit
            .Combo9.Items.Clear()
            For inti = 0 To 4
                .Combo9.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1340)))
            Next
            .Combo9.SelectedIndex = flowdatapunit

            'Flow Data dp unit
            .Combo10.Items.Clear()
            For inti = 0 To 5
                .Combo10.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1360)))
            Next
            .Combo10.SelectedIndex = flowdatadpunit

            'Flow Data t unit
            .Combo11.Items.Clear()
            For inti = 0 To 2
                .Combo11.Items.Insert(inti, My.Resources.ResourceManager.GetString("str" & (vrgLangOffset + inti + 1370)))
            Next
            .Combo11.SelectedIndex = flowdatatunit

            .ResetOberflaeche()

            CheckRegistriereintrag()


            'Titel Texte
            'Reload Text in the Form-Caption
            If CheckRegister = True Then
                .Text = "deltacalc 8 web"
            Else
                .Text = "DEMOVERSION"
            End If

            If CheckRegister = True Then
                .Check4.Enabled = True
            Else
                .Check4.Enabled = False
            End If
        End With 'frmMain

        ' vrgInit is cleared only when every step succeeds. The abort path of the handler exits
        ' without changing it.
        vrgInit = False
        ' Combo2's handler skipped the refill above (vrgInit), so the element type's fields and
        ' Label29 kept the old language; choosing the restored type again renews them.
        frmMain.DefInstance.Combo2.SelectedIndex = -1
        frmMain.DefInstance.Combo2.SelectedIndex = dpelementPrimaerelementTyp
        On Error GoTo 0
        Exit Sub

fngErrHandle:
        Select Case fngErrHandler(cnmMod, "ReloadUIItems")
            Case cngRepeatCommand
                Err.Clear()
                Resume
            Case cngNextCommand
                Resume Next
            Case cngExitProc
                Err.Clear()
                On Error GoTo 0
                Exit Sub

        End Select

        On Error GoTo 0

    End Sub

End Module
