' Pairs a private getter and setter with each of MainForm's control fields, so the layout code
' reads and replaces controls through calls instead of naming the fields. InitializeControls first
' calls every setter it uses with a new control, then configures and nests each control through
' the getters, so each field holds its control before any getter reads it. Each getter returns the
' field's reference and each setter stores the reference it is given, so the layout and the field
' work on the same object. Button12, newsline, Panel_Settings and the navigator panels and their
' children are assigned directly by the layout instead.
Namespace App
Partial Public Class MainForm

    ' InitializeControls (MainForm.Layout.vb) creates and lays out the controls through these accessors.
    ' Each reaches the control field of MainForm.vb that it names: PanelN is the N-th Panel_* page
    ' in order of declaration, CheckBox1 is checkBox1 and LinkLabel2 is the newsline link.

    Private Function GetButton1() As Button
        ' Button1 is the left button of Panel2's row at x 74, and its TabIndex of 2 is the lowest
        ' among that page's focusable controls.
        Return Button1
    End Function
    Private Sub SetButton1(ByVal value As Button)
        ' Calling any setter here after InitializeControls has run only swaps the field. The old
        ' control stays in its parent's Controls collection, and the new one shows nowhere until
        ' it is added to a container and placed.
        Button1 = value
    End Sub
    Private Function GetButton2() As Button
        Return Button2
    End Function
    Private Sub SetButton2(ByVal value As Button)
        Button2 = value
    End Sub
    Private Function GetButton3() As Button
        Return Button3
    End Function
    Private Sub SetButton3(ByVal value As Button)
        Button3 = value
    End Sub
    Private Function GetButton4() As Button
        Return Button4
    End Function
    Private Sub SetButton4(ByVal value As Button)
        Button4 = value
    End Sub
    Private Function GetButton5() As Button
        Return Button5
    End Function
    Private Sub SetButton5(ByVal value As Button)
        Button5 = value
    End Sub
    Private Function GetButton6() As Button
        Return Button6
    End Function
    Private Sub SetButton6(ByVal value As Button)
        Button6 = value
    End Sub
    Private Function GetButton7() As Button
        Return Button7
    End Function
    Private Sub SetButton7(ByVal value As Button)
        Button7 = value
    End Sub
    Private Function GetButton8() As Button
        Return Button8
    End Function
    Private Sub SetButton8(ByVal value As Button)
        Button8 = value
    End Sub
    Private Function GetButton9() As Button
        Return Button9
    End Function
    Private Sub SetButton9(ByVal value As Button)
        Button9 = value
    End Sub
    Private Function GetButton10() As Button
        Return Button10
    End Function
    Private Sub SetButton10(ByVal value As Button)
        Button10 = value
    End Sub
    Private Function GetButton11() As Button
        Return Button11
    End Function
    Private Sub SetButton11(ByVal value As Button)
        Button11 = value
    End Sub
    Private Function GetCheckBox1() As CheckBox
        ' VB identifiers ignore case, so checkBox1 is the same field that any code spells
        ' CheckBox1. This check box sits on Panel13 at (58, 385).
        Return checkBox1
    End Function
    Private Sub SetCheckBox1(ByVal value As CheckBox)
        checkBox1 = value
    End Sub
    ''' <summary>
    ''' Label numbers do not follow page order. Label1 is Panel1's underlined footer and Label2 is
    ''' Panel2's 27.75-point heading, so find a label's page by the Controls.Add call that adds it
    ''' in the layout.
    ''' </summary>
    Private Function GetLabel1() As Label
        Return Label1
    End Function
    Private Sub SetLabel1(ByVal value As Label)
        Label1 = value
    End Sub
    Private Function GetLabel2() As Label
        Return Label2
    End Function
    Private Sub SetLabel2(ByVal value As Label)
        Label2 = value
    End Sub
    Private Function GetLabel3() As Label
        Return Label3
    End Function
    Private Sub SetLabel3(ByVal value As Label)
        Label3 = value
    End Sub
    Private Function GetLabel4() As Label
        Return Label4
    End Function
    Private Sub SetLabel4(ByVal value As Label)
        Label4 = value
    End Sub
    Private Function GetLabel5() As Label
        Return Label5
    End Function
    Private Sub SetLabel5(ByVal value As Label)
        Label5 = value
    End Sub
    Private Function GetLabel6() As Label
        Return Label6
    End Function
    Private Sub SetLabel6(ByVal value As Label)
        Label6 = value
    End Sub
    Private Function GetLabel7() As Label
        Return Label7
    End Function
    Private Sub SetLabel7(ByVal value As Label)
        Label7 = value
    End Sub
    Private Function GetLabel8() As Label
        Return Label8
    End Function
    Private Sub SetLabel8(ByVal value As Label)
        Label8 = value
    End Sub
    Private Function GetLabel9() As Label
        Return Label9
    End Function
    Private Sub SetLabel9(ByVal value As Label)
        Label9 = value
    End Sub
    ''' <summary>
    ''' Label10 on Panel12 and Label9 on Panel11 show the same He text at (51, 125), so that line
    ''' keeps its place when one page replaces the other.
    ''' </summary>
    Private Function GetLabel10() As Label
        Return Label10
    End Function
    Private Sub SetLabel10(ByVal value As Label)
        Label10 = value
    End Sub
    Private Function GetLabel11() As Label
        Return Label11
    End Function
    Private Sub SetLabel11(ByVal value As Label)
        Label11 = value
    End Sub
    Private Function GetLabel12() As Label
        Return Label12
    End Function
    Private Sub SetLabel12(ByVal value As Label)
        Label12 = value
    End Sub
    Private Function GetLabel13() As Label
        Return Label13
    End Function
    Private Sub SetLabel13(ByVal value As Label)
        Label13 = value
    End Sub
    Private Function GetLabel14() As Label
        Return Label14
    End Function
    Private Sub SetLabel14(ByVal value As Label)
        Label14 = value
    End Sub
    Private Function GetLabel15() As Label
        Return Label15
    End Function
    Private Sub SetLabel15(ByVal value As Label)
        Label15 = value
    End Sub
    Private Function GetLabel16() As Label
        Return Label16
    End Function
    Private Sub SetLabel16(ByVal value As Label)
        Label16 = value
    End Sub
    Private Function GetLabel17() As Label
        Return Label17
    End Function
    Private Sub SetLabel17(ByVal value As Label)
        Label17 = value
    End Sub
    Private Function GetLabel18() As Label
        Return Label18
    End Function
    Private Sub SetLabel18(ByVal value As Label)
        Label18 = value
    End Sub
    Private Function GetLabel19() As Label
        Return Label19
    End Function
    Private Sub SetLabel19(ByVal value As Label)
        Label19 = value
    End Sub
    ''' <summary>
    ''' Label20 is the 20.25-point heading of Panel13 at (50, 50), the same spot as the headings
    ''' Label11 and Label18 on Panels 11 and 12.
    ''' </summary>
    Private Function GetLabel20() As Label
        Return Label20
    End Function
    Private Sub SetLabel20(ByVal value As Label)
        Label20 = value
    End Sub
    Private Function GetLabel21() As Label
        Return Label21
    End Function
    Private Sub SetLabel21(ByVal value As Label)
        Label21 = value
    End Sub
    Private Function GetLabel22() As Label
        Return Label22
    End Function
    Private Sub SetLabel22(ByVal value As Label)
        Label22 = value
    End Sub
    Private Function GetLabel23() As Label
        Return Label23
    End Function
    Private Sub SetLabel23(ByVal value As Label)
        Label23 = value
    End Sub
    Private Function GetLabel24() As Label
        Return Label24
    End Function
    Private Sub SetLabel24(ByVal value As Label)
        Label24 = value
    End Sub
    Private Function GetLabel25() As Label
        Return Label25
    End Function
    Private Sub SetLabel25(ByVal value As Label)
        Label25 = value
    End Sub
    Private Function GetLabel26() As Label
        Return Label26
    End Function
    Private Sub SetLabel26(ByVal value As Label)
        Label26 = value
    End Sub
    Private Function GetLabel27() As Label
        Return Label27
    End Function
    Private Sub SetLabel27(ByVal value As Label)
        Label27 = value
    End Sub
    Private Function GetLinkLabel1() As LinkLabel
        Return LinkLabel1
    End Function
    Private Sub SetLinkLabel1(ByVal value As LinkLabel)
        LinkLabel1 = value
    End Sub
    Private Function GetLinkLabel2() As LinkLabel
        ' The layout creates newsline directly before this getter first reads it. The returned
        ' link fills Panel2's top band at (1, 20) with TabIndex 17.
        Return newsline
    End Function
    ''' <summary>
    ''' Panel numbers follow field declaration, not the order pages appear. Panel2 is the page
    ''' placed inside the client area at (2, 12), while Panel3, Panel4, Panel7 and Panel8 are nested
    ''' in other pages rather than added to the form.
    ''' </summary>
    Private Function GetPanel1() As Panel
        Return Panel_Starting
    End Function
    Private Sub SetPanel1(ByVal value As Panel)
        Panel_Starting = value
    End Sub
    Private Function GetPanel2() As Panel
        Return Panel_Welcome
    End Function
    Private Sub SetPanel2(ByVal value As Panel)
        Panel_Welcome = value
    End Sub
    Private Function GetPanel3() As Panel
        Return Panel_List_Holder
    End Function
    Private Sub SetPanel3(ByVal value As Panel)
        Panel_List_Holder = value
    End Sub
    ''' <summary>
    ''' Panel4 sits inside Panel3, which sits inside Panel5. Replacing either one through its setter
    ''' after layout leaves the original still nested in its old parent.
    ''' </summary>
    Private Function GetPanel4() As Panel
        Return Panel_List_Container
    End Function
    Private Sub SetPanel4(ByVal value As Panel)
        Panel_List_Container = value
    End Sub
    ''' <summary>
    ''' Panel5 is the page that holds Panel3 and the Button4 and Button10 pair in the 460 row.
    ''' </summary>
    Private Function GetPanel5() As Panel
        Return Panel_Main
    End Function
    Private Sub SetPanel5(ByVal value As Panel)
        Panel_Main = value
    End Sub
    Private Function GetPanel6() As Panel
        Return Panel_Detailed
    End Function
    Private Sub SetPanel6(ByVal value As Panel)
        Panel_Detailed = value
    End Sub
    ''' <summary>
    ''' Panel7 is the scroll host inside Panel6 and holds Panel8, in the same way that Panel3 holds
    ''' Panel4 on Panel5.
    ''' </summary>
    Private Function GetPanel7() As Panel
        Return Panel_AppDetailed_Holder
    End Function
    Private Sub SetPanel7(ByVal value As Panel)
        Panel_AppDetailed_Holder = value
    End Sub
    Private Function GetPanel8() As Panel
        Return Panel_AppDetailed_Container
    End Function
    Private Sub SetPanel8(ByVal value As Panel)
        Panel_AppDetailed_Container = value
    End Sub
    Private Function GetPanel9() As Panel
        Return Panel_Log
    End Function
    Private Sub SetPanel9(ByVal value As Panel)
        Panel_Log = value
    End Sub
    Private Function GetPanel10() As Panel
        Return Panel_PreparingCleanup
    End Function
    Private Sub SetPanel10(ByVal value As Panel)
        Panel_PreparingCleanup = value
    End Sub
    Private Function GetPanel11() As Panel
        Return Panel_Cleanup
    End Function
    Private Sub SetPanel11(ByVal value As Panel)
        Panel_Cleanup = value
    End Sub
    Private Function GetPanel12() As Panel
        Return Panel_DONE
    End Function
    Private Sub SetPanel12(ByVal value As Panel)
        Panel_DONE = value
    End Sub
    ''' <summary>
    ''' Panel13 carries CheckBox1 and Button11, the only button in the layout placed at y 450.
    ''' </summary>
    Private Function GetPanel13() As Panel
        Return Panel_Warning
    End Function
    Private Sub SetPanel13(ByVal value As Panel)
        Panel_Warning = value
    End Sub
    ''' <summary>
    ''' PictureBox1 is the 60x60 icon on Panel6. PictureBox3 and PictureBox4 are the centered
    ''' 100x100 pictures on Panels 1 and 2, and PictureBox2 is the 696x60 band on Panel2.
    ''' </summary>
    Private Function GetPictureBox1() As PictureBox
        Return PictureBox1
    End Function
    Private Sub SetPictureBox1(ByVal value As PictureBox)
        PictureBox1 = value
    End Sub
    Private Function GetPictureBox2() As PictureBox
        Return PictureBox2
    End Function
    Private Sub SetPictureBox2(ByVal value As PictureBox)
        PictureBox2 = value
    End Sub
    Private Function GetPictureBox3() As PictureBox
        Return PictureBox3
    End Function
    Private Sub SetPictureBox3(ByVal value As PictureBox)
        PictureBox3 = value
    End Sub
    Private Function GetPictureBox4() As PictureBox
        Return PictureBox4
    End Function
    Private Sub SetPictureBox4(ByVal value As PictureBox)
        PictureBox4 = value
    End Sub
    ''' <summary>
    ''' ProgressBar1 is the bar along Panel11's bottom edge. With Minimum and Maximum left at 0 and
    ''' 100 by the layout, Value accepts 0 to 100, and setting 150 through the returned reference
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Function GetProgressBar1() As ProgressBar
        Return ProgressBar1
    End Function
    Private Sub SetProgressBar1(ByVal value As ProgressBar)
        ProgressBar1 = value
    End Sub
    ''' <summary>
    ''' TextBox1 is the frameless multiline box covering Panel9 from (22, 30) to (697, 436), above
    ''' Label7 and Button3.
    ''' </summary>
    Private Function GetTextBox1() As TextBox
        Return TextBox1
    End Function
    Private Sub SetTextBox1(ByVal value As TextBox)
        TextBox1 = value
    End Sub

End Class
End Namespace
