' Lets a plugin editor form build delete instructions and bulk-rename group titles across the
' plugin INI files. The add-delete panel works in three steps: choosing a radio button calls
' showParameters to set up up to five labelled inputs, then Button40 joins the chosen keyword, the
' filled inputs and a target into one line appended to TextBox10. The rename panel reads every
' GROUP-n TITLE from each .ini in Detection.pluginsFolder into allDescriptions. Picking a title
' lists similar titles by shared words, and Button48 writes the new text back to every group whose
' title matches. Panels are switched with sysCore.panelHide and panelShow.
Namespace CleanSpace
Partial Public Class PluginEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents panelFileList As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents panelCleaningOptions As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents panelAddONDELETE As System.Windows.Forms.Panel
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents radioDELETE2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioDELETE1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioDELETE3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The five label/input pairs p1..p5 and p1i..p5i are the parameter slots that showParameters
    ''' shows, hides and pre-fills for the selected delete type.
    ''' </summary>
    Friend WithEvents p1i As System.Windows.Forms.TextBox
    Friend WithEvents p1 As System.Windows.Forms.Label
    Friend WithEvents p2i As System.Windows.Forms.TextBox
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents p5i As System.Windows.Forms.TextBox
    Friend WithEvents p5 As System.Windows.Forms.Label
    Friend WithEvents p4i As System.Windows.Forms.TextBox
    Friend WithEvents p4 As System.Windows.Forms.Label
    Friend WithEvents p3i As System.Windows.Forms.TextBox
    Friend WithEvents p3 As System.Windows.Forms.Label
    Friend WithEvents radioDELETE6 As System.Windows.Forms.RadioButton
    Friend WithEvents radioDELETE5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioDELETE4 As System.Windows.Forms.RadioButton
    Friend WithEvents radioDELETE7 As System.Windows.Forms.RadioButton

    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        ' Cancel returns to the cleaning options without adding anything to TextBox10.
        sysCore.panelHide(panelAddONDELETE, Me)
        sysCore.panelShow(panelCleaningOptions, Me)
    End Sub
    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs) Handles Button40.Click
        Dim todo As String = ""
        If radioDELETE1.Checked = True Then todo = "FILE"
        If radioDELETE2.Checked = True Then todo = "FILES"
        If radioDELETE3.Checked = True Then todo = "FOLDER"
        If radioDELETE4.Checked = True Then todo = "REGPAIR"
        If radioDELETE5.Checked = True Then todo = "REGFOLDER"
        If radioDELETE6.Checked = True Then todo = "REGTREE"
        If radioDELETE7.Checked = True Then todo = "INI"

        If Len(todo) = 0 Then Exit Sub

        ' Only non-empty inputs are appended, each after one space. For example, FILES with "*"
        ' and "NONE" and TextBox18 holding a path gives "FILES * NONE path". Hidden slots add
        ' nothing only because showParameters gives them an empty pre-fill.
        If p1i.Text.Length > 0 Then todo = todo & " " & p1i.Text
        If p2i.Text.Length > 0 Then todo = todo & " " & p2i.Text
        If p3i.Text.Length > 0 Then todo = todo & " " & p3i.Text
        If p4i.Text.Length > 0 Then todo = todo & " " & p4i.Text
        If p5i.Text.Length > 0 Then todo = todo & " " & p5i.Text

        ' The target text from TextBox18 always goes last, even when empty, which leaves a
        ' trailing space before the new line.
        TextBox10.Text = TextBox10.Text & todo & " " & TextBox18.Text & vbNewLine
        sysCore.panelHide(panelAddONDELETE, Me)
        sysCore.panelShow(panelCleaningOptions, Me)
    End Sub
    ''' <summary>
    ''' r1..r5 are prompts and preFill1..preFill5 are default values for the same five slots. A slot
    ''' is shown only when its prompt is non-empty, but its text is set from the pre-fill either
    ''' way, so callers pass "" for the pre-fill of every slot they hide.
    ''' </summary>
    Private Sub showParameters(ByVal r1 As String, ByVal r2 As String, ByVal r3 As String, ByVal r4 As String, ByVal r5 As String, ByVal preFill1 As String, ByVal preFill2 As String, ByVal preFill3 As String, ByVal preFill4 As String, ByVal preFill5 As String)
        ' Hiding all five slots first clears anything left visible by the delete type chosen
        ' before.
        p1.Visible = False : p1i.Visible = False
        p2.Visible = False : p2i.Visible = False
        p3.Visible = False : p3i.Visible = False
        p4.Visible = False : p4i.Visible = False
        p5.Visible = False : p5i.Visible = False
        p1i.Text = preFill1
        p2i.Text = preFill2
        p3i.Text = preFill3
        p4i.Text = preFill4
        p5i.Text = preFill5

        If r1.Length > 0 Then
            p1.Visible = True : p1i.Visible = True
            p1.Text = r1
        End If
        If r2.Length > 0 Then
            p2.Visible = True : p2i.Visible = True
            p2.Text = r2
        End If
        If r3.Length > 0 Then
            p3.Visible = True : p3i.Visible = True
            p3.Text = r3
        End If
        If r4.Length > 0 Then
            p4.Visible = True : p4i.Visible = True
            p4.Text = r4
        End If
        If r5.Length > 0 Then
            p5.Visible = True : p5i.Visible = True
            p5.Text = r5
        End If
    End Sub
    Private Sub radioDELETE1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE1.CheckedChanged
        If radioDELETE1.Checked = True Then
            ' FILE and REGPAIR take no parameters, so all slots are hidden and empty.
            Me.showParameters("", "", "", "", "", "", "", "", "", "")
        End If
    End Sub
    Private Sub radioDELETE2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE2.CheckedChanged
        If radioDELETE2.Checked = True Then
            Me.showParameters("Which files to include? * means all", "Which files to exclude? Say: NONE or template", "", "", "", "*", "NONE", "", "", "")
        End If
    End Sub
    Private Sub radioDELETE3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE3.CheckedChanged
        If radioDELETE3.Checked = True Then
            ' FOLDER uses all five slots: a first value pre-filled "Y", then include and exclude
            ' patterns for folders and then for files.
            Me.showParameters("n/a, leave Y for default", "Which FOLDERS to include? * means all", "Which FOLDERS to exclude? Say: NONE or template", "Which files to include? * means all", "Which files to exclude? Say: NONE or template", "Y", "*", "NONE", "*", "NONE")
        End If
    End Sub
    Private Sub radioDELETE4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE4.CheckedChanged
        If radioDELETE4.Checked = True Then
            Me.showParameters("", "", "", "", "", "", "", "", "", "")
        End If
    End Sub
    Private Sub radioDELETE5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE5.CheckedChanged
        If radioDELETE5.Checked = True Then
            Me.showParameters("Keys to include? ALL or NONE", "Keys to exclude? ALL or NONE", "", "", "", "ALL", "NONE", "", "", "")
        End If
    End Sub
    Private Sub radioDELETE6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE6.CheckedChanged
        If radioDELETE6.Checked = True Then
            Me.showParameters("Folders to include? ALL or NONE", "Folders to exclude? ALL or NONE", "Keys to include? ALL or NONE", "Keys to exclude? ALL or NONE", "", "ALL", "NONE", "ALL", "NONE", "")
        End If
    End Sub
    Private Sub radioDELETE7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radioDELETE7.CheckedChanged
        If radioDELETE7.Checked = True Then
            ' For INI, section and key start empty and the value slot starts as "NULL", which the
            ' prompt says means an empty string.
            Me.showParameters("Section", "Key", "Set value (NULL means empty string)", "", "", "", "", "NULL", "", "")
        End If
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        ' Button30 and Button41 both copy a single backtick to the clipboard and beep to confirm.
        Clipboard.SetText("`")
        Beep()
    End Sub

    Private Sub Button41_Click(sender As System.Object, e As System.EventArgs) Handles Button41.Click
        Clipboard.SetText("`")
        Beep()
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        ' Appends two backticks straight into the target box instead of using the clipboard.
        TextBox18.Text = TextBox18.Text & "``"
    End Sub

    'RENAME DESCRIPTIONS:
    Private Sub loadAllDescriptions()
        ' Clearing Label41 drops the current selection, so Button48 exits early until a title is
        ' picked again.
        Label41.Text = ""
        AllDescr.Items.Clear()
        allDescriptions.Items.Clear()
        For Each pluginFILE As String In IO.Directory.GetFiles(Detection.pluginsFolder)
            If pluginFILE.EndsWith(".ini") Then
                'READ GROUPS
                Dim gcount As Integer = readINI("GENERAL", "GROUPS-COUNT", pluginFILE, "0")
                If gcount > 0 Then
                    Dim dtitle As String = ""
                    For g = 1 To gcount
                        dtitle = readINI("GROUP-" & g, "TITLE", pluginFILE, "")

                        Dim found As Boolean = False
                        ' Exact-match duplicate check, so a title shared by several plugins or
                        ' groups appears once.
                        For c = 0 To allDescriptions.Items.Count - 1
                            If allDescriptions.Items(c) = dtitle Then found = True
                        Next
                        Dim add2list As Boolean = False
                        ' With CheckBox10 checked, only titles that have no TITLE-EDITED stamp are
                        ' listed; unchecked, every title is listed.
                        If CheckBox10.Checked = True And Len(readINI("GROUP-" & g, "TITLE-EDITED", pluginFILE, "")) = 0 Then add2list = True
                        If CheckBox10.Checked = False Then add2list = True
                        If found = False Then If add2list = True Then allDescriptions.Items.Add(dtitle)
                    Next
                End If

            End If
        Next
    End Sub
    Private Sub Button46_Click(sender As System.Object, e As System.EventArgs) Handles Button46.Click
        sysCore.panelHide(Me.panelFileList, Me)
        sysCore.panelShow(PanelRenameDescriptions, Me)
        loadAllDescriptions()
    End Sub

    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        sysCore.panelHide(PanelRenameDescriptions, Me)
        sysCore.panelShow(panelFileList, Me)
    End Sub

    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        ' Both a new title and a selected original title (Label41) are needed; otherwise nothing
        ' is written.
        If Len(TextBoxRD.Text) = 0 Then Exit Sub
        If Len(Label41.Text) = 0 Then Exit Sub
        For Each pluginFILE As String In IO.Directory.GetFiles(Detection.pluginsFolder)
            If pluginFILE.EndsWith(".ini") Then
                'READ GROUPS
                Dim gcount As Integer = readINI("GENERAL", "GROUPS-COUNT", pluginFILE, "0")
                If gcount > 0 Then
                    Dim g As Integer
                    Dim dtitle As String = ""
                    For g = 1 To gcount
                        dtitle = readINI("GROUP-" & g, "TITLE", pluginFILE, "")
                        ' Every group in every plugin whose title equals the selected one exactly
                        ' is renamed and stamped with the current Unix time in TITLE-EDITED.
                        If dtitle = Label41.Text Then
                            writeINI("GROUP-" & g, "TITLE", TextBoxRD.Text, pluginFILE)
                            writeINI("GROUP-" & g, "TITLE-EDITED", getUnixTime(DateTime.UtcNow).ToString, pluginFILE)
                        End If
                    Next
                End If

            End If
        Next
        TextBoxRD.Text = "" : Label41.Text = ""
        AllDescr.Items.Clear()
        ' The old index is reused after reloading. With CheckBox10 checked, the renamed title
        ' drops out of the list, so that index then points at the item that followed it. The
        ' bounds check skips re-selecting when the list got shorter than that index.
        Dim mm As Integer = allDescriptions.SelectedIndex
        loadAllDescriptions()
        If mm < allDescriptions.Items.Count Then allDescriptions.SelectedIndex = mm
        allDescriptionsItemSelected()
    End Sub

    Private Sub allDescriptionsItemSelected()
        If allDescriptions.SelectedIndex < 0 Then Exit Sub
        TextBoxRD.Text = allDescriptions.Items(allDescriptions.SelectedIndex)
        Label41.Text = allDescriptions.Items(allDescriptions.SelectedIndex)
        AllDescr.Items.Clear()
        'GENERATE
        Dim parts() As String = Label41.Text.Split(" ")
        For Each p As String In parts
            If Len(p) > 2 Then
                Dim found As Boolean = False
                AllDescr.Items.Add("**** " & p & " ****")
                For i = 0 To allDescriptions.Items.Count - 1
                    ' The match is a case-insensitive substring test. The selected title itself is
                    ' excluded, and each hit carries " |" plus its index in allDescriptions so a
                    ' click can jump to it.
                    If InStr(LCase(allDescriptions.Items(i)), LCase(p)) > 0 And allDescriptions.Items(i) <> Label41.Text Then
                        found = True
                        AllDescr.Items.Add(allDescriptions.Items(i) & " |" & i)
                    End If
                Next
                ' Each section ends with a blank line, preceded by "NOTHING FOUND" when no other
                ' title contained the word.
                If found = True Then AllDescr.Items.Add("") Else : AllDescr.Items.Add("NOTHING FOUND") : AllDescr.Items.Add("")
            End If
        Next
    End Sub
    Private Sub allDescriptions_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles allDescriptions.MouseClick
        allDescriptionsItemSelected()
    End Sub

    Private Sub AllDescr_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles AllDescr.MouseClick
        If AllDescr.SelectedIndex < 0 Then Exit Sub
        Dim z As String = AllDescr.Items(AllDescr.SelectedIndex)
        ' Only entries with " |" are titles; headings, blank lines and "NOTHING FOUND" are
        ' ignored. For "Clear Temp Files |4", the text after the last "|" is "4", so
        ' allDescriptions selects index 4 and its similar titles are listed.
        If InStr(z, " |") > 0 Then
            Dim parts() As String = z.Split("|")
            allDescriptions.SelectedIndex = parts(parts.Length - 1)
            allDescriptionsItemSelected()
        End If
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' The filter changes which titles qualify, so the list is rebuilt from the files.
        loadAllDescriptions()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TextBox21.Text = TextBox4.Text
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.CheckedChanged
        ' This only works one way: checking CheckBox9 clears CheckBox1, but checking CheckBox1
        ' leaves CheckBox9 as it is.
        If CheckBox9.Checked = True Then CheckBox1.Checked = False
    End Sub

End Class
End Namespace
