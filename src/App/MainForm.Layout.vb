Namespace App
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The attribute makes the debugger's Step Into pass over this whole body, so stepping through
    ''' form setup does not walk each of the several hundred property assignments that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeControls()
        ' Every control is created in this first block, before any property is set or any
        ' container is filled. Keep new controls here so each one exists before the first line
        ' below configures it or adds it to a parent.
        Me.SetPanel1(New System.Windows.Forms.Panel)
        Me.SetLabel15(New System.Windows.Forms.Label)
        Me.SetLabel13(New System.Windows.Forms.Label)
        Me.SetPictureBox3(New System.Windows.Forms.PictureBox)
        Me.SetLabel1(New System.Windows.Forms.Label)
        Me.SetPanel2(New System.Windows.Forms.Panel)
        Me.Button12 = New System.Windows.Forms.Button
        Me.newsline = New System.Windows.Forms.LinkLabel
        Me.SetLinkLabel1(New System.Windows.Forms.LinkLabel)
        Me.SetLabel14(New System.Windows.Forms.Label)
        Me.SetPictureBox4(New System.Windows.Forms.PictureBox)
        Me.SetPictureBox2(New System.Windows.Forms.PictureBox)
        Me.SetLabel6(New System.Windows.Forms.Label)
        Me.SetButton6(New System.Windows.Forms.Button)
        Me.SetLabel4(New System.Windows.Forms.Label)
        Me.SetLabel5(New System.Windows.Forms.Label)
        Me.SetLabel2(New System.Windows.Forms.Label)
        Me.SetButton1(New System.Windows.Forms.Button)
        Me.SetPanel3(New System.Windows.Forms.Panel)
        Me.SetPanel4(New System.Windows.Forms.Panel)
        Me.SetPanel5(New System.Windows.Forms.Panel)
        Me.SetButton10(New System.Windows.Forms.Button)
        Me.SetButton4(New System.Windows.Forms.Button)
        Me.SetPanel6(New System.Windows.Forms.Panel)
        Me.SetLabel12(New System.Windows.Forms.Label)
        Me.SetButton5(New System.Windows.Forms.Button)
        Me.SetPictureBox1(New System.Windows.Forms.PictureBox)
        Me.SetButton2(New System.Windows.Forms.Button)
        Me.SetPanel7(New System.Windows.Forms.Panel)
        Me.SetPanel8(New System.Windows.Forms.Panel)
        Me.SetLabel3(New System.Windows.Forms.Label)
        Me.SetPanel9(New System.Windows.Forms.Panel)
        Me.SetLabel7(New System.Windows.Forms.Label)
        Me.SetButton3(New System.Windows.Forms.Button)
        Me.SetTextBox1(New System.Windows.Forms.TextBox)
        Me.SetPanel10(New System.Windows.Forms.Panel)
        Me.SetLabel8(New System.Windows.Forms.Label)
        Me.SetPanel11(New System.Windows.Forms.Panel)
        Me.SetLabel19(New System.Windows.Forms.Label)
        Me.SetProgressBar1(New System.Windows.Forms.ProgressBar)
        Me.SetLabel11(New System.Windows.Forms.Label)
        Me.SetLabel9(New System.Windows.Forms.Label)
        Me.SetButton7(New System.Windows.Forms.Button)
        Me.SetPanel12(New System.Windows.Forms.Panel)
        Me.SetLabel26(New System.Windows.Forms.Label)
        Me.SetLabel27(New System.Windows.Forms.Label)
        Me.SetLabel17(New System.Windows.Forms.Label)
        Me.SetLabel18(New System.Windows.Forms.Label)
        Me.SetLabel16(New System.Windows.Forms.Label)
        Me.SetButton9(New System.Windows.Forms.Button)
        Me.SetButton8(New System.Windows.Forms.Button)
        Me.SetLabel10(New System.Windows.Forms.Label)
        Me.SetPanel13(New System.Windows.Forms.Panel)
        Me.SetCheckBox1(New System.Windows.Forms.CheckBox)
        Me.SetLabel25(New System.Windows.Forms.Label)
        Me.SetLabel22(New System.Windows.Forms.Label)
        Me.SetLabel23(New System.Windows.Forms.Label)
        Me.SetLabel24(New System.Windows.Forms.Label)
        Me.SetLabel21(New System.Windows.Forms.Label)
        Me.SetButton11(New System.Windows.Forms.Button)
        Me.SetLabel20(New System.Windows.Forms.Label)
        Me.Panel_Settings = New System.Windows.Forms.Panel
        Me.PanelNavigatorMain = New System.Windows.Forms.Panel
        Me.PanelNavigatorSide1 = New System.Windows.Forms.Panel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.PanelNavigatorSide2 = New System.Windows.Forms.Panel
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label29 = New System.Windows.Forms.Label
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.PanelNavigatorSide3 = New System.Windows.Forms.Panel
        ' SuspendLayout on each container stops a layout pass from running after every Location,
        ' Size or Controls.Add change below. Each call is matched by a ResumeLayout at the end,
        ' and a container without its match would stay suspended.
        Me.GetPanel1().SuspendLayout()
        ' BeginInit puts the picture box into batch initialization until the matching EndInit near
        ' the end. The two calls must stay paired, so any picture box added later needs both.
        CType(Me.GetPictureBox3(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetPanel2().SuspendLayout()
        CType(Me.GetPictureBox4(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetPictureBox2(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetPanel3().SuspendLayout()
        Me.GetPanel5().SuspendLayout()
        Me.GetPanel6().SuspendLayout()
        CType(Me.GetPictureBox1(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetPanel7().SuspendLayout()
        Me.GetPanel9().SuspendLayout()
        Me.GetPanel10().SuspendLayout()
        Me.GetPanel11().SuspendLayout()
        Me.GetPanel12().SuspendLayout()
        Me.GetPanel13().SuspendLayout()
        Me.Panel_Settings.SuspendLayout()
        Me.PanelNavigatorSide1.SuspendLayout()
        Me.PanelNavigatorSide2.SuspendLayout()
        Me.PanelNavigatorSide3.SuspendLayout()
        ' The form is suspended last, so adding the thirteen top-level panels further down does
        ' not lay out the form once per panel.
        Me.SuspendLayout()

        ' Panel1 stacks its children vertically: the picture at 90–190, the large heading at
        ' 210–257, the subline at 260–282 and the footer at 480–505. All of them fall within the
        ' panel's 525-pixel height.
        Me.GetPanel1().Controls.Add(Me.GetLabel15())
        Me.GetPanel1().Controls.Add(Me.GetLabel13())
        Me.GetPanel1().Controls.Add(Me.GetPictureBox3())
        Me.GetPanel1().Controls.Add(Me.GetLabel1())
        ' At (25, 843) this panel starts below the form's 554-pixel client height, so it is not
        ' visible at this position. Like every top-level panel except Panel2, it has to be moved
        ' into the client area to be seen.
        Me.GetPanel1().Location = New System.Drawing.Point(25, 843)
        ' The Name comes from the string store rather than a literal. Any lookup by control name,
        ' such as Controls.Find or the string indexer of a Controls collection, has to use the
        ' same stored value.
        Me.GetPanel1().Name = AppInfo.AppPaths.go()
        ' Every page panel is 700x525, which fits the 730x554 client area with 30 pixels to spare
        ' in width and 29 in height. Any one of them can therefore be placed as a full page.
        Me.GetPanel1().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel1().TabIndex = 0

        ' The font family name comes from the store. System.Drawing.Font substitutes a default
        ' family for a name that is not installed instead of throwing, so a missing font shows as
        ' a different look rather than an error. The trailing byte is the GDI character set, and
        ' every font in this method passes the same one.
        Me.GetLabel15().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Centered labels use x = 1 and width 698, leaving one pixel at each edge of the 700-wide
        ' panel. TopCenter alignment therefore centers the text on the page midline at x = 350 (1
        ' + 698/2).
        Me.GetLabel15().Location = New System.Drawing.Point(1, 260)
        Me.GetLabel15().Name = AppInfo.AppPaths.FV()
        Me.GetLabel15().Size = New System.Drawing.Size(698, 22)
        Me.GetLabel15().TabIndex = 15
        Me.GetLabel15().Text = AppInfo.AppPaths.gP()
        Me.GetLabel15().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' The 24-point heading occupies 210–257, and Label15 starts at 260, leaving a 3-pixel gap.
        ' A larger font or a second line of text here means moving Label15 down to avoid overlap.
        Me.GetLabel13().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel13().Location = New System.Drawing.Point(1, 210)
        Me.GetLabel13().Name = AppInfo.AppPaths.Fj()
        Me.GetLabel13().Size = New System.Drawing.Size(698, 47)
        Me.GetLabel13().TabIndex = 14
        Me.GetLabel13().Text = AppInfo.AppPaths.a()
        Me.GetLabel13().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' At x 300 with width 100, the box is centered on x 350, half of 700. With SizeMode
        ' AutoSize the box resizes to its image and grows right and down from (300, 90), so it
        ' stays centered only for a 100-pixel-wide image.
        Me.GetPictureBox3().Location = New System.Drawing.Point(300, 90)
        Me.GetPictureBox3().Name = AppInfo.AppPaths.fs()
        Me.GetPictureBox3().Size = New System.Drawing.Size(100, 100)
        Me.GetPictureBox3().SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GetPictureBox3().TabIndex = 13
        ' TabStop False keeps the picture out of the keyboard tab sequence.
        Me.GetPictureBox3().TabStop = False

        ' Label1 uses the body font with underline and MiddleCenter alignment, so its text is
        ' centered vertically within its 25-pixel band, 480–505. The Panel2 footers use TopCenter
        ' instead.
        Me.GetLabel1().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel1().Location = New System.Drawing.Point(1, 480)
        Me.GetLabel1().Name = AppInfo.AppPaths.Fa()
        Me.GetLabel1().Size = New System.Drawing.Size(698, 25)
        Me.GetLabel1().TabIndex = 0
        Me.GetLabel1().Text = AppInfo.AppPaths.gp()
        Me.GetLabel1().TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        ' Panel2 is the only top-level control placed inside the client area. It spans 2–702
        ' horizontally and 12–537 vertically, both within 730x554, so it is the page that shows
        ' when the form first appears.
        Me.GetPanel2().Controls.Add(Me.Button12)
        Me.GetPanel2().Controls.Add(Me.GetLinkLabel2())
        Me.GetPanel2().Controls.Add(Me.GetLinkLabel1())
        Me.GetPanel2().Controls.Add(Me.GetLabel14())
        Me.GetPanel2().Controls.Add(Me.GetPictureBox4())
        Me.GetPanel2().Controls.Add(Me.GetPictureBox2())
        Me.GetPanel2().Controls.Add(Me.GetLabel6())
        Me.GetPanel2().Controls.Add(Me.GetButton6())
        Me.GetPanel2().Controls.Add(Me.GetLabel4())
        Me.GetPanel2().Controls.Add(Me.GetLabel5())
        Me.GetPanel2().Controls.Add(Me.GetLabel2())
        Me.GetPanel2().Controls.Add(Me.GetButton1())
        Me.GetPanel2().Location = New System.Drawing.Point(2, 12)
        Me.GetPanel2().Name = AppInfo.AppPaths.gQ()
        Me.GetPanel2().Size = New System.Drawing.Size(700, 525)
        ' Panels 2, 5 and 6 all carry TabIndex 1. When indexes tie, WinForms falls back to
        ' z-order, which the form-level Controls.Add order below decides.
        Me.GetPanel2().TabIndex = 1

        ' The three buttons on Panel2 sit in one row at x 74, 260 and 446. Each is 180 wide with
        ' 6-pixel gaps (74+180+6 = 260, 260+180+6 = 446), and the row ends at 626, leaving
        ' 74-pixel margins on both sides. Changing one width means shifting the others to keep the
        ' row centered.
        Me.Button12.Location = New System.Drawing.Point(260, 398)
        Me.Button12.Name = AppInfo.AppPaths.gq()
        Me.Button12.Size = New System.Drawing.Size(180, 38)
        ' Tab order among the focusable controls on Panel2 follows TabIndex: Button1 (2), Button6
        ' (9), LinkLabel1 (16), then this middle button (19). Keyboard focus therefore reaches it
        ' last, even though it sits between the other two buttons.
        Me.Button12.TabIndex = 19
        Me.Button12.Text = AppInfo.AppPaths.gR()
        Me.Button12.UseVisualStyleBackColor = True

        Me.GetLinkLabel2().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLinkLabel2().Location = New System.Drawing.Point(1, 20)
        Me.GetLinkLabel2().Name = AppInfo.AppPaths.dj()
        Me.GetLinkLabel2().Size = New System.Drawing.Size(698, 50)
        Me.GetLinkLabel2().TabIndex = 17
        Me.GetLinkLabel2().TabStop = True
        Me.GetLinkLabel2().Text = AppInfo.AppPaths.gr()
        Me.GetLinkLabel2().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' LinkLabel1 and PictureBox2 both start at (2, 310) and are both 696 wide. LinkLabel1 was
        ' added to Panel2 first, so it sits higher in the z-order and draws over the top 24 pixels
        ' of the picture's 60-pixel band.
        Me.GetLinkLabel1().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLinkLabel1().Location = New System.Drawing.Point(2, 310)
        Me.GetLinkLabel1().Name = AppInfo.AppPaths.FH()
        Me.GetLinkLabel1().Size = New System.Drawing.Size(696, 24)
        Me.GetLinkLabel1().TabIndex = 16
        ' TabStop True lets keyboard users reach the link with Tab and activate it without a
        ' mouse.
        Me.GetLinkLabel1().TabStop = True
        Me.GetLinkLabel1().Text = AppInfo.AppPaths.gS()
        Me.GetLinkLabel1().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' Label14, Label4 and Label6 sit at y 455, 475 and 495, each 16 high, so they repeat every
        ' 20 pixels with a 4-pixel gap. The last one ends at 511, which is 14 pixels above the
        ' panel bottom at 525.
        Me.GetLabel14().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel14().Location = New System.Drawing.Point(1, 455)
        Me.GetLabel14().Name = AppInfo.AppPaths.FI()
        Me.GetLabel14().Size = New System.Drawing.Size(698, 16)
        Me.GetLabel14().TabIndex = 15
        Me.GetLabel14().Text = AppInfo.AppPaths.gs()
        Me.GetLabel14().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' PictureBox4 copies the 100x100 placement at (300, 90) used by PictureBox3 on Panel1, so
        ' both pages put their picture at the same spot and follow the same centering rule.
        Me.GetPictureBox4().Location = New System.Drawing.Point(300, 90)
        Me.GetPictureBox4().Name = AppInfo.AppPaths.fS()
        Me.GetPictureBox4().Size = New System.Drawing.Size(100, 100)
        Me.GetPictureBox4().SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GetPictureBox4().TabIndex = 14
        Me.GetPictureBox4().TabStop = False

        ' CenterImage draws the image at its natural size, centered in the 696x60 band. Any part
        ' larger than the band is clipped rather than scaled.
        Me.GetPictureBox2().Location = New System.Drawing.Point(2, 310)
        Me.GetPictureBox2().Name = AppInfo.AppPaths.Fr()
        Me.GetPictureBox2().Size = New System.Drawing.Size(696, 60)
        Me.GetPictureBox2().SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GetPictureBox2().TabIndex = 12
        Me.GetPictureBox2().TabStop = False

        Me.GetLabel6().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel6().Location = New System.Drawing.Point(1, 495)
        Me.GetLabel6().Name = AppInfo.AppPaths.FF()
        Me.GetLabel6().Size = New System.Drawing.Size(698, 16)
        Me.GetLabel6().TabIndex = 10
        Me.GetLabel6().Text = AppInfo.AppPaths.gT()
        Me.GetLabel6().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' Button6 takes its caption from the same store call as Button10 and Button5 on other
        ' pages, so changing that entry relabels all three.
        Me.GetButton6().Location = New System.Drawing.Point(446, 398)
        Me.GetButton6().Name = AppInfo.AppPaths.fC()
        Me.GetButton6().Size = New System.Drawing.Size(180, 38)
        Me.GetButton6().TabIndex = 9
        Me.GetButton6().Text = AppInfo.AppPaths.gt()
        Me.GetButton6().UseVisualStyleBackColor = True

        Me.GetLabel4().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel4().Location = New System.Drawing.Point(1, 475)
        Me.GetLabel4().Name = AppInfo.AppPaths.FT()
        Me.GetLabel4().Size = New System.Drawing.Size(698, 16)
        Me.GetLabel4().TabIndex = 8
        Me.GetLabel4().Text = AppInfo.AppPaths.gU()
        Me.GetLabel4().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' Or combines the Bold and Underline flags into one FontStyle. The label's band, 220–248,
        ' sits just above Label2's band at 250–307.
        Me.GetLabel5().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel5().Location = New System.Drawing.Point(1, 220)
        Me.GetLabel5().Name = AppInfo.AppPaths.Fb()
        Me.GetLabel5().Size = New System.Drawing.Size(698, 28)
        Me.GetLabel5().TabIndex = 4
        Me.GetLabel5().Text = AppInfo.AppPaths.gu()
        Me.GetLabel5().TextAlign = System.Drawing.ContentAlignment.TopCenter

        ' At 27.75 points this is the largest font in the window. Its 57-pixel band ends at 307,
        ' three pixels above LinkLabel1 and PictureBox2 at 310.
        Me.GetLabel2().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel2().Location = New System.Drawing.Point(1, 250)
        Me.GetLabel2().Name = AppInfo.AppPaths.FO()
        Me.GetLabel2().Size = New System.Drawing.Size(698, 57)
        Me.GetLabel2().TabIndex = 3
        Me.GetLabel2().Text = AppInfo.AppPaths.c()
        Me.GetLabel2().TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.GetButton1().Location = New System.Drawing.Point(74, 398)
        Me.GetButton1().Name = AppInfo.AppPaths.Fc()
        Me.GetButton1().Size = New System.Drawing.Size(180, 38)
        Me.GetButton1().TabIndex = 2
        Me.GetButton1().Text = AppInfo.AppPaths.gV()
        Me.GetButton1().UseVisualStyleBackColor = True

        ' AutoScroll shows scroll bars only once a child extends past the panel's 647x383 area.
        ' With only the 593x27 Panel4 inside, no bar appears yet; a child reaching below y 383
        ' would bring in the vertical bar.
        Me.GetPanel3().AutoScroll = True
        ' FromArgb with three arguments builds an opaque color from red, green and blue. Panel4
        ' inside uses a different fill, so it stands out against this area.
        Me.GetPanel3().BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.GetPanel3().Controls.Add(Me.GetPanel4())
        ' From (50, 55), the panel reaches x 697 and y 438 (55+383). The space below stays free
        ' for the button row at y 460.
        Me.GetPanel3().Location = New System.Drawing.Point(50, 55)
        Me.GetPanel3().Name = AppInfo.AppPaths.gv()
        Me.GetPanel3().Size = New System.Drawing.Size(647, 383)
        Me.GetPanel3().TabIndex = 2

        ' Panel4 is placed only by Location at the scroll origin, with no Dock or Anchor, so it
        ' keeps its 593x27 size whatever happens to Panel3. Nothing is added to it, which is why
        ' it is never suspended above.
        Me.GetPanel4().BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GetPanel4().Location = New System.Drawing.Point(0, 0)
        Me.GetPanel4().Name = AppInfo.AppPaths.gW()
        Me.GetPanel4().Size = New System.Drawing.Size(593, 27)
        Me.GetPanel4().TabIndex = 3

        ' Panel3 is added after the buttons, yet nothing overlaps: the buttons start at y 460, 22
        ' pixels below Panel3's bottom edge at 438.
        Me.GetPanel5().Controls.Add(Me.GetButton10())
        Me.GetPanel5().Controls.Add(Me.GetButton4())
        Me.GetPanel5().Controls.Add(Me.GetPanel3())
        Me.GetPanel5().Location = New System.Drawing.Point(213, 662)
        Me.GetPanel5().Name = AppInfo.AppPaths.gw()
        Me.GetPanel5().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel5().TabIndex = 1

        ' The right-hand pair sits at x 284 and 470: 284+180 = 464, a 6-pixel gap, then 470+180 =
        ' 650. The same two slots are reused on Panels 6 and 12, and the 470 slot on Panels 9 and
        ' 11, so a button keeps its place from page to page.
        Me.GetButton10().Location = New System.Drawing.Point(470, 460)
        Me.GetButton10().Name = AppInfo.AppPaths.gX()
        Me.GetButton10().Size = New System.Drawing.Size(180, 38)
        Me.GetButton10().TabIndex = 10
        Me.GetButton10().Text = AppInfo.AppPaths.gt()
        Me.GetButton10().UseVisualStyleBackColor = True

        Me.GetButton4().Location = New System.Drawing.Point(284, 460)
        Me.GetButton4().Name = AppInfo.AppPaths.fX()
        Me.GetButton4().Size = New System.Drawing.Size(180, 38)
        Me.GetButton4().TabIndex = 6
        ' Button4 shares this caption call with Button2, Button3 and Button8, so one store entry
        ' labels all four.
        Me.GetButton4().Text = AppInfo.AppPaths.gx()
        Me.GetButton4().UseVisualStyleBackColor = True

        ' Panel6 places an icon at (47, 20), the heading Label3 at (125, 26) beside it, the
        ' underlined Label12 at (127, 55), and the scroll area Panel7 from y 102 down, with the
        ' button pair below that.
        Me.GetPanel6().Controls.Add(Me.GetLabel12())
        Me.GetPanel6().Controls.Add(Me.GetButton5())
        Me.GetPanel6().Controls.Add(Me.GetPictureBox1())
        Me.GetPanel6().Controls.Add(Me.GetButton2())
        Me.GetPanel6().Controls.Add(Me.GetPanel7())
        Me.GetPanel6().Controls.Add(Me.GetLabel3())
        Me.GetPanel6().Location = New System.Drawing.Point(250, 641)
        Me.GetPanel6().Name = AppInfo.AppPaths.gY()
        Me.GetPanel6().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel6().TabIndex = 1

        ' With AutoSize on, the 45x15 here is replaced at runtime by a size measured from the text
        ' and font. Because the text comes from the store, only the top-left corner at (127, 55)
        ' is fixed.
        Me.GetLabel12().AutoSize = True
        Me.GetLabel12().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel12().Location = New System.Drawing.Point(127, 55)
        Me.GetLabel12().Name = AppInfo.AppPaths.FG()
        Me.GetLabel12().Size = New System.Drawing.Size(45, 15)
        Me.GetLabel12().TabIndex = 8
        ' Name and Text read the same store call, so one value serves as both the control's name
        ' and its caption. Changing that entry changes both.
        Me.GetLabel12().Text = AppInfo.AppPaths.FG()

        Me.GetButton5().Location = New System.Drawing.Point(470, 460)
        Me.GetButton5().Name = AppInfo.AppPaths.Fd()
        Me.GetButton5().Size = New System.Drawing.Size(180, 38)
        Me.GetButton5().TabIndex = 7
        Me.GetButton5().Text = AppInfo.AppPaths.gt()
        Me.GetButton5().UseVisualStyleBackColor = True

        ' No SizeMode is set, so the picture box keeps Normal mode. An image is drawn from the
        ' top-left corner at full size and clipped to 60x60.
        Me.GetPictureBox1().Location = New System.Drawing.Point(47, 20)
        Me.GetPictureBox1().Name = AppInfo.AppPaths.GD()
        Me.GetPictureBox1().Size = New System.Drawing.Size(60, 60)
        Me.GetPictureBox1().TabIndex = 6
        Me.GetPictureBox1().TabStop = False

        Me.GetButton2().Location = New System.Drawing.Point(284, 460)
        Me.GetButton2().Name = AppInfo.AppPaths.gy()
        Me.GetButton2().Size = New System.Drawing.Size(180, 38)
        Me.GetButton2().TabIndex = 4
        Me.GetButton2().Text = AppInfo.AppPaths.gx()
        Me.GetButton2().UseVisualStyleBackColor = True

        ' Panel7 mirrors Panel3 but starts 47 pixels lower (102 against 55) and is 47 pixels
        ' shorter (336 against 383). Both end at y 438, which keeps the button row at 460 clear.
        Me.GetPanel7().AutoScroll = True
        Me.GetPanel7().BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.GetPanel7().Controls.Add(Me.GetPanel8())
        Me.GetPanel7().Location = New System.Drawing.Point(50, 102)
        Me.GetPanel7().Name = AppInfo.AppPaths.gZ()
        Me.GetPanel7().Size = New System.Drawing.Size(647, 336)
        Me.GetPanel7().TabIndex = 3

        ' Panel8 is 600 wide, still less than the 647-wide host, so its content alone produces no
        ' horizontal scroll bar.
        Me.GetPanel8().BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GetPanel8().Location = New System.Drawing.Point(0, 0)
        Me.GetPanel8().Name = AppInfo.AppPaths.gz()
        Me.GetPanel8().Size = New System.Drawing.Size(600, 27)
        Me.GetPanel8().TabIndex = 3

        ' Label3 is the 15.75-point heading. With AutoSize, its recorded 113x25 is recalculated
        ' from the stored text, so only its left edge at 125 lines up with the icon's right side
        ' (47+60 = 107) plus spacing.
        Me.GetLabel3().AutoSize = True
        Me.GetLabel3().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel3().Location = New System.Drawing.Point(125, 26)
        Me.GetLabel3().Name = AppInfo.AppPaths.FJ()
        Me.GetLabel3().Size = New System.Drawing.Size(113, 25)
        Me.GetLabel3().TabIndex = 0
        Me.GetLabel3().Text = AppInfo.AppPaths.HA()

        ' Panel9 gives most of its area to a frameless multiline text box, with a note in the
        ' lower left and a single button in the lower right.
        Me.GetPanel9().Controls.Add(Me.GetLabel7())
        Me.GetPanel9().Controls.Add(Me.GetButton3())
        Me.GetPanel9().Controls.Add(Me.GetTextBox1())
        Me.GetPanel9().Location = New System.Drawing.Point(86, 773)
        Me.GetPanel9().Name = AppInfo.AppPaths.Ha()
        Me.GetPanel9().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel9().TabIndex = 2

        ' Label7 starts at (19, 455), below the text box's bottom edge at 436. With AutoSize, a
        ' long stored text widens it toward Button3, which starts at x 470.
        Me.GetLabel7().AutoSize = True
        Me.GetLabel7().Font = New System.Drawing.Font(AppInfo.AppPaths.g(), 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel7().Location = New System.Drawing.Point(19, 455)
        Me.GetLabel7().Name = AppInfo.AppPaths.FS()
        Me.GetLabel7().Size = New System.Drawing.Size(195, 45)
        Me.GetLabel7().TabIndex = 11
        Me.GetLabel7().Text = AppInfo.AppPaths.HB()

        Me.GetButton3().Location = New System.Drawing.Point(470, 460)
        Me.GetButton3().Name = AppInfo.AppPaths.fQ()
        Me.GetButton3().Size = New System.Drawing.Size(180, 38)
        Me.GetButton3().TabIndex = 5
        Me.GetButton3().Text = AppInfo.AppPaths.gx()
        Me.GetButton3().UseVisualStyleBackColor = True

        ' BorderStyle None gives the text box no frame, so it blends into the panel; the offset at
        ' (22, 30) is its only margin.
        Me.GetTextBox1().BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GetTextBox1().Location = New System.Drawing.Point(22, 30)
        ' MaxLength limits what the user can type or paste, and 32767000 lifts that limit far
        ' above the default of 32767. Text assigned from code is not limited by MaxLength at all.
        Me.GetTextBox1().MaxLength = 32767000
        ' Multiline must be True for the 406-pixel height to take effect, because a single-line
        ' TextBox fixes its height to fit its font.
        Me.GetTextBox1().Multiline = True
        Me.GetTextBox1().Name = AppInfo.AppPaths.fa()
        ' Only a vertical bar is requested. With WordWrap at its default, long lines wrap at the
        ' box width instead of needing a horizontal bar.
        Me.GetTextBox1().ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        ' From (22, 30), the 675x406 box reaches x 697 and y 436, leaving the band below 436 for
        ' Label7 and Button3.
        Me.GetTextBox1().Size = New System.Drawing.Size(675, 406)
        Me.GetTextBox1().TabIndex = 1

        ' Panel10 holds a single message label and no buttons.
        Me.GetPanel10().Controls.Add(Me.GetLabel8())
        Me.GetPanel10().Location = New System.Drawing.Point(187, 685)
        Me.GetPanel10().Name = AppInfo.AppPaths.Hb()
        Me.GetPanel10().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel10().TabIndex = 3

        Me.GetLabel8().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The label's band runs 231–269, and MiddleCenter puts its text midline at 250, about 12
        ' pixels above the page midline at 262.5.
        Me.GetLabel8().Location = New System.Drawing.Point(1, 231)
        Me.GetLabel8().Name = AppInfo.AppPaths.fB()
        Me.GetLabel8().Size = New System.Drawing.Size(698, 38)
        Me.GetLabel8().TabIndex = 0
        Me.GetLabel8().Text = AppInfo.AppPaths.HC()
        Me.GetLabel8().TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        ' Panel11 stacks a heading at (50, 50), Label19 at (53, 95) and Label9 at (51, 125), with
        ' Button7 at the lower right and the progress bar along the bottom edge.
        Me.GetPanel11().Controls.Add(Me.GetLabel19())
        Me.GetPanel11().Controls.Add(Me.GetProgressBar1())
        Me.GetPanel11().Controls.Add(Me.GetLabel11())
        Me.GetPanel11().Controls.Add(Me.GetLabel9())
        Me.GetPanel11().Controls.Add(Me.GetButton7())
        Me.GetPanel11().Location = New System.Drawing.Point(118, 748)
        Me.GetPanel11().Name = AppInfo.AppPaths.Hc()
        Me.GetPanel11().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel11().TabIndex = 4

        Me.GetLabel19().AutoSize = True
        Me.GetLabel19().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label19 matches Label17 on Panel12, and Label11 and Label9 match Label18 and Label10, so
        ' Panels 11 and 12 share the same header positions line for line.
        Me.GetLabel19().Location = New System.Drawing.Point(53, 95)
        Me.GetLabel19().Name = AppInfo.AppPaths.FU()
        Me.GetLabel19().Size = New System.Drawing.Size(73, 16)
        Me.GetLabel19().TabIndex = 19
        Me.GetLabel19().Text = AppInfo.AppPaths.HD()

        ' The bar starts at x -2 and is 704 wide, so it spans -2 to 702 and overhangs both sides
        ' of the 700-wide panel by 2 pixels. From y 512 its 16-pixel height reaches 528, 3 pixels
        ' past the bottom at 525, and the panel clips those overhanging edges.
        Me.GetProgressBar1().Location = New System.Drawing.Point(-2, 512)
        ' MarqueeAnimationSpeed only affects the Marquee style. With Style set to Continuous
        ' below, this value has no visible effect unless the style is switched to Marquee.
        Me.GetProgressBar1().MarqueeAnimationSpeed = 50
        Me.GetProgressBar1().Name = AppInfo.AppPaths.Hd()
        Me.GetProgressBar1().Size = New System.Drawing.Size(704, 16)
        ' Continuous fills in proportion to Value between Minimum and Maximum, which stay at their
        ' defaults of 0 and 100. For example, Value 25 fills about a quarter of the 704-pixel bar,
        ' roughly 176 pixels.
        Me.GetProgressBar1().Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.GetProgressBar1().TabIndex = 14

        Me.GetLabel11().AutoSize = True
        Me.GetLabel11().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel11().Location = New System.Drawing.Point(50, 50)
        Me.GetLabel11().Name = AppInfo.AppPaths.fK()
        Me.GetLabel11().Size = New System.Drawing.Size(203, 33)
        Me.GetLabel11().TabIndex = 13
        Me.GetLabel11().Text = AppInfo.AppPaths.HE()

        Me.GetLabel9().AutoSize = True
        Me.GetLabel9().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel9().Location = New System.Drawing.Point(51, 125)
        Me.GetLabel9().Name = AppInfo.AppPaths.Fz()
        Me.GetLabel9().Size = New System.Drawing.Size(112, 23)
        Me.GetLabel9().TabIndex = 11
        Me.GetLabel9().Text = AppInfo.AppPaths.He()

        ' Button7 uses its own caption call, unlike the gt and gx captions shared by buttons on
        ' the other pages.
        Me.GetButton7().Location = New System.Drawing.Point(470, 460)
        Me.GetButton7().Name = AppInfo.AppPaths.fj()
        Me.GetButton7().Size = New System.Drawing.Size(180, 38)
        Me.GetButton7().TabIndex = 10
        Me.GetButton7().Text = AppInfo.AppPaths.HF()
        Me.GetButton7().UseVisualStyleBackColor = True

        ' Panel12 uses the same header as Panel11, then a body block Label16 at 163–250, the bold
        ' Label27 at 250, the note Label26 at 275–321, and a button pair at the lower right.
        Me.GetPanel12().Controls.Add(Me.GetLabel26())
        Me.GetPanel12().Controls.Add(Me.GetLabel27())
        Me.GetPanel12().Controls.Add(Me.GetLabel17())
        Me.GetPanel12().Controls.Add(Me.GetLabel18())
        Me.GetPanel12().Controls.Add(Me.GetLabel16())
        Me.GetPanel12().Controls.Add(Me.GetButton9())
        Me.GetPanel12().Controls.Add(Me.GetButton8())
        Me.GetPanel12().Controls.Add(Me.GetLabel10())
        Me.GetPanel12().Location = New System.Drawing.Point(62, 800)
        Me.GetPanel12().Name = AppInfo.AppPaths.Hf()
        Me.GetPanel12().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel12().TabIndex = 4

        ' Label26 has AutoSize off, so its text wraps at the 597-pixel width and anything past the
        ' 46-pixel height is cut off.
        Me.GetLabel26().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' x 53 plus width 597 reaches 650, the same right edge as the button row, so the text
        ' column and the buttons end on one vertical line.
        Me.GetLabel26().Location = New System.Drawing.Point(53, 275)
        Me.GetLabel26().Name = AppInfo.AppPaths.fV()
        Me.GetLabel26().Size = New System.Drawing.Size(597, 46)
        Me.GetLabel26().TabIndex = 20
        Me.GetLabel26().Text = AppInfo.AppPaths.HG()

        Me.GetLabel27().AutoSize = True
        Me.GetLabel27().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label27 starts exactly where Label16 ends (163+87 = 250), and Label26 begins at 275, so
        ' the bold line has a 25-pixel slot.
        Me.GetLabel27().Location = New System.Drawing.Point(53, 250)
        Me.GetLabel27().Name = AppInfo.AppPaths.fY()
        Me.GetLabel27().Size = New System.Drawing.Size(66, 16)
        Me.GetLabel27().TabIndex = 19
        Me.GetLabel27().Text = AppInfo.AppPaths.Hg()

        Me.GetLabel17().AutoSize = True
        Me.GetLabel17().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel17().Location = New System.Drawing.Point(53, 95)
        Me.GetLabel17().Name = AppInfo.AppPaths.fG()
        Me.GetLabel17().Size = New System.Drawing.Size(112, 16)
        Me.GetLabel17().TabIndex = 18
        Me.GetLabel17().Text = AppInfo.AppPaths.HH()

        Me.GetLabel18().AutoSize = True
        Me.GetLabel18().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel18().Location = New System.Drawing.Point(50, 50)
        Me.GetLabel18().Name = AppInfo.AppPaths.fn()
        Me.GetLabel18().Size = New System.Drawing.Size(155, 33)
        Me.GetLabel18().TabIndex = 17
        Me.GetLabel18().Text = AppInfo.AppPaths.Hh()

        ' Label16 is a fixed 597x87 block; text that needs more than 87 pixels at this font is
        ' clipped, not scrolled.
        Me.GetLabel16().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel16().Location = New System.Drawing.Point(53, 163)
        Me.GetLabel16().Name = AppInfo.AppPaths.fP()
        Me.GetLabel16().Size = New System.Drawing.Size(597, 87)
        Me.GetLabel16().TabIndex = 16
        Me.GetLabel16().Text = AppInfo.AppPaths.HI()

        Me.GetButton9().Location = New System.Drawing.Point(470, 460)
        Me.GetButton9().Name = AppInfo.AppPaths.fW()
        Me.GetButton9().Size = New System.Drawing.Size(180, 38)
        Me.GetButton9().TabIndex = 8
        Me.GetButton9().Text = AppInfo.AppPaths.Hi()
        Me.GetButton9().UseVisualStyleBackColor = True

        Me.GetButton8().Location = New System.Drawing.Point(284, 460)
        Me.GetButton8().Name = AppInfo.AppPaths.FP()
        Me.GetButton8().Size = New System.Drawing.Size(180, 38)
        Me.GetButton8().TabIndex = 7
        Me.GetButton8().Text = AppInfo.AppPaths.gx()
        Me.GetButton8().UseVisualStyleBackColor = True

        ' Label10 shares both the He text and the (51, 125) position with Label9 on Panel11.
        Me.GetLabel10().AutoSize = True
        Me.GetLabel10().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel10().Location = New System.Drawing.Point(51, 125)
        Me.GetLabel10().Name = AppInfo.AppPaths.fH()
        Me.GetLabel10().Size = New System.Drawing.Size(112, 23)
        Me.GetLabel10().TabIndex = 6
        Me.GetLabel10().Text = AppInfo.AppPaths.He()

        ' Panel13 stacks a heading and five text blocks, then a check box, with one button that
        ' sits at y 450 rather than in the 460 row used elsewhere.
        Me.GetPanel13().Controls.Add(Me.GetCheckBox1())
        Me.GetPanel13().Controls.Add(Me.GetLabel25())
        Me.GetPanel13().Controls.Add(Me.GetLabel22())
        Me.GetPanel13().Controls.Add(Me.GetLabel23())
        Me.GetPanel13().Controls.Add(Me.GetLabel24())
        Me.GetPanel13().Controls.Add(Me.GetLabel21())
        Me.GetPanel13().Controls.Add(Me.GetButton11())
        Me.GetPanel13().Controls.Add(Me.GetLabel20())
        Me.GetPanel13().Location = New System.Drawing.Point(153, 702)
        Me.GetPanel13().Name = AppInfo.AppPaths.HJ()
        Me.GetPanel13().Size = New System.Drawing.Size(700, 525)
        Me.GetPanel13().TabIndex = 5

        ' CheckBox1 starts at y 385, one pixel above Label25's bottom at 386 (350+36). It was
        ' added to Panel13 before Label25, so it is higher in the z-order and owns that shared
        ' pixel row. Its x of 58 indents it 3 pixels from the text column at 55.
        Me.GetCheckBox1().AutoSize = True
        Me.GetCheckBox1().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetCheckBox1().Location = New System.Drawing.Point(58, 385)
        Me.GetCheckBox1().Name = AppInfo.AppPaths.GG()
        Me.GetCheckBox1().Size = New System.Drawing.Size(90, 18)
        Me.GetCheckBox1().TabIndex = 24
        Me.GetCheckBox1().Text = AppInfo.AppPaths.Hj()
        Me.GetCheckBox1().UseVisualStyleBackColor = True

        ' The blocks on this page abut with no gaps: Label21 at 100–200, Label24 at 200–230,
        ' Label23 at 230–260, Label22 at 260–350 and Label25 at 350–386. Making one block taller
        ' means moving every block below it, and the check box too. Each block spans 55+595 = 650,
        ' the button row's right edge.
        Me.GetLabel25().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel25().Location = New System.Drawing.Point(55, 350)
        Me.GetLabel25().Name = AppInfo.AppPaths.fZ()
        Me.GetLabel25().Size = New System.Drawing.Size(595, 36)
        Me.GetLabel25().TabIndex = 25
        Me.GetLabel25().Text = AppInfo.AppPaths.HK()

        Me.GetLabel22().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel22().Location = New System.Drawing.Point(55, 260)
        Me.GetLabel22().Name = AppInfo.AppPaths.GA()
        Me.GetLabel22().Size = New System.Drawing.Size(595, 90)
        Me.GetLabel22().TabIndex = 23
        Me.GetLabel22().Text = AppInfo.AppPaths.Hk()

        Me.GetLabel23().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel23().Location = New System.Drawing.Point(55, 230)
        Me.GetLabel23().Name = AppInfo.AppPaths.GB()
        Me.GetLabel23().Size = New System.Drawing.Size(595, 30)
        Me.GetLabel23().TabIndex = 22
        Me.GetLabel23().Text = AppInfo.AppPaths.HL()

        ' Label24 is the only bold line among the stacked blocks. Its fixed 30-pixel band holds
        ' one or two lines at 9.75 points before clipping.
        Me.GetLabel24().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel24().Location = New System.Drawing.Point(55, 200)
        Me.GetLabel24().Name = AppInfo.AppPaths.Hl()
        Me.GetLabel24().Size = New System.Drawing.Size(595, 30)
        Me.GetLabel24().TabIndex = 21
        Me.GetLabel24().Text = AppInfo.AppPaths.HM()

        Me.GetLabel21().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel21().Location = New System.Drawing.Point(55, 100)
        Me.GetLabel21().Name = AppInfo.AppPaths.GC()
        Me.GetLabel21().Size = New System.Drawing.Size(595, 100)
        Me.GetLabel21().TabIndex = 20
        Me.GetLabel21().Text = AppInfo.AppPaths.Hm()

        ' Button11 occupies 450–488, ten pixels higher than the 460–498 row on the other pages. It
        ' uses the same 470 x slot.
        Me.GetButton11().Location = New System.Drawing.Point(470, 450)
        Me.GetButton11().Name = AppInfo.AppPaths.Gj()
        Me.GetButton11().Size = New System.Drawing.Size(180, 38)
        Me.GetButton11().TabIndex = 19
        Me.GetButton11().Text = AppInfo.AppPaths.HN()
        Me.GetButton11().UseVisualStyleBackColor = True

        Me.GetLabel20().AutoSize = True
        Me.GetLabel20().Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GetLabel20().Location = New System.Drawing.Point(50, 50)
        Me.GetLabel20().Name = AppInfo.AppPaths.fm()
        Me.GetLabel20().Size = New System.Drawing.Size(183, 33)
        Me.GetLabel20().TabIndex = 18
        Me.GetLabel20().Text = AppInfo.AppPaths.Hn()

        ' PanelSettings holds PanelNavigatorMain as a column at its left edge. The column is 176
        ' wide, leaving 524 pixels of the 700-wide page beside it (700 − 176).
        Me.Panel_Settings.Controls.Add(Me.PanelNavigatorMain)
        Me.Panel_Settings.Location = New System.Drawing.Point(321, 580)
        Me.Panel_Settings.Name = AppInfo.AppPaths.HO()
        Me.Panel_Settings.Size = New System.Drawing.Size(700, 525)
        Me.Panel_Settings.TabIndex = 6

        ' The column is 436 high, which leaves 89 pixels of the 525-pixel page below it (525 −
        ' 436).
        Me.PanelNavigatorMain.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.PanelNavigatorMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelNavigatorMain.Name = AppInfo.AppPaths.Ho()
        Me.PanelNavigatorMain.Size = New System.Drawing.Size(176, 436)
        Me.PanelNavigatorMain.TabIndex = 30

        ' PanelNavigatorSide1 lays out rows 25 pixels apart at y 35, 60, 85, 110, 135 and 160.
        ' Top-level items sit at x 35, and the sub-items CheckBox3 and LinkLabel4 are indented 30
        ' pixels to x 65.
        Me.PanelNavigatorSide1.Controls.Add(Me.LinkLabel4)
        Me.PanelNavigatorSide1.Controls.Add(Me.CheckBox9)
        Me.PanelNavigatorSide1.Controls.Add(Me.CheckBox6)
        Me.PanelNavigatorSide1.Controls.Add(Me.CheckBox4)
        Me.PanelNavigatorSide1.Controls.Add(Me.CheckBox3)
        Me.PanelNavigatorSide1.Controls.Add(Me.CheckBox2)
        ' At x 1214 this panel lies right of the 730-wide client area. Side2 at x 1320 and Side3
        ' at x 1087 are off to the right as well, so none of the three side panels shows at these
        ' positions.
        Me.PanelNavigatorSide1.Location = New System.Drawing.Point(1214, 72)
        Me.PanelNavigatorSide1.Name = AppInfo.AppPaths.HP()
        ' Each side panel is 525x525, the same height as a page panel.
        Me.PanelNavigatorSide1.Size = New System.Drawing.Size(525, 525)
        Me.PanelNavigatorSide1.TabIndex = 7

        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(65, 160)
        Me.LinkLabel4.Name = AppInfo.AppPaths.Fx()
        Me.LinkLabel4.Size = New System.Drawing.Size(115, 14)
        Me.LinkLabel4.TabIndex = 12
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = AppInfo.AppPaths.Hp()

        ' On the auto-sized check boxes, the recorded widths are replaced by measured text widths.
        ' The layout fixes only each left edge and the 25-pixel row pitch, so a long stored text
        ' can run past the panel's right edge at 525 but never into the next row.
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(35, 135)
        Me.CheckBox9.Name = AppInfo.AppPaths.HQ()
        Me.CheckBox9.Size = New System.Drawing.Size(201, 18)
        Me.CheckBox9.TabIndex = 8
        Me.CheckBox9.Text = AppInfo.AppPaths.Hq()
        Me.CheckBox9.UseVisualStyleBackColor = True

        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Tab order in Side1 follows the rows from top to bottom: CheckBox2 (2), CheckBox3 (3),
        ' CheckBox4 (4), CheckBox6 (7), CheckBox9 (8), then LinkLabel4 (12). A new row needs an
        ' index that keeps this sequence.
        Me.CheckBox6.Location = New System.Drawing.Point(35, 110)
        Me.CheckBox6.Name = AppInfo.AppPaths.HR()
        Me.CheckBox6.Size = New System.Drawing.Size(125, 18)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = AppInfo.AppPaths.Hr()
        Me.CheckBox6.UseVisualStyleBackColor = True

        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(35, 85)
        Me.CheckBox4.Name = AppInfo.AppPaths.HS()
        Me.CheckBox4.Size = New System.Drawing.Size(167, 18)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = AppInfo.AppPaths.Hs()
        Me.CheckBox4.UseVisualStyleBackColor = True

        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(65, 60)
        Me.CheckBox3.Name = AppInfo.AppPaths.HT()
        Me.CheckBox3.Size = New System.Drawing.Size(150, 18)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = AppInfo.AppPaths.Ht()
        Me.CheckBox3.UseVisualStyleBackColor = True

        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(35, 35)
        Me.CheckBox2.Name = AppInfo.AppPaths.GF()
        Me.CheckBox2.Size = New System.Drawing.Size(154, 18)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = AppInfo.AppPaths.HU()
        Me.CheckBox2.UseVisualStyleBackColor = True

        ' Label28 and CheckBox5 are configured here but become children of PanelNavigatorSide3
        ' only through the Controls.Add calls further down. Where a control's properties are
        ' written does not decide its parent.
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Position (65, 60) is the indented second row on all three side panels: CheckBox3 uses it
        ' in Side1, Label29 in Side2 and Label28 in Side3.
        Me.Label28.Location = New System.Drawing.Point(65, 60)
        Me.Label28.Name = AppInfo.AppPaths.Hu()
        Me.Label28.Size = New System.Drawing.Size(101, 14)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = AppInfo.AppPaths.HV()

        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(35, 35)
        Me.CheckBox5.Name = AppInfo.AppPaths.Hv()
        Me.CheckBox5.Size = New System.Drawing.Size(127, 18)
        Me.CheckBox5.TabIndex = 5
        Me.CheckBox5.Text = AppInfo.AppPaths.HW()
        Me.CheckBox5.UseVisualStyleBackColor = True

        ' Side2 puts CheckBox8 in row 35, the indented Label29 and the two indented links in rows
        ' 60, 85 and 110, and CheckBox10 back at x 35 in row 135.
        Me.PanelNavigatorSide2.Controls.Add(Me.CheckBox10)
        Me.PanelNavigatorSide2.Controls.Add(Me.LinkLabel3)
        Me.PanelNavigatorSide2.Controls.Add(Me.LinkLabel2)
        Me.PanelNavigatorSide2.Controls.Add(Me.Label29)
        Me.PanelNavigatorSide2.Controls.Add(Me.CheckBox8)
        Me.PanelNavigatorSide2.Location = New System.Drawing.Point(1320, 12)
        Me.PanelNavigatorSide2.Name = AppInfo.AppPaths.Hw()
        Me.PanelNavigatorSide2.Size = New System.Drawing.Size(525, 525)
        Me.PanelNavigatorSide2.TabIndex = 8

        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(35, 135)
        Me.CheckBox10.Name = AppInfo.AppPaths.HX()
        Me.CheckBox10.Size = New System.Drawing.Size(194, 18)
        ' Tab order in Side2 runs CheckBox8 (8), LinkLabel2 (10), LinkLabel3 (11), CheckBox10
        ' (12), matching the rows. Label29 (9) does not take focus, so Tab skips it.
        Me.CheckBox10.TabIndex = 12
        Me.CheckBox10.Text = AppInfo.AppPaths.Hx()
        Me.CheckBox10.UseVisualStyleBackColor = True

        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(65, 110)
        Me.LinkLabel3.Name = AppInfo.AppPaths.Fy()
        Me.LinkLabel3.Size = New System.Drawing.Size(145, 14)
        Me.LinkLabel3.TabIndex = 11
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = AppInfo.AppPaths.HY()

        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(65, 85)
        Me.LinkLabel2.Name = AppInfo.AppPaths.fd()
        Me.LinkLabel2.Size = New System.Drawing.Size(123, 14)
        Me.LinkLabel2.TabIndex = 10
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = AppInfo.AppPaths.Hy()

        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(65, 60)
        Me.Label29.Name = AppInfo.AppPaths.HZ()
        Me.Label29.Size = New System.Drawing.Size(132, 14)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = AppInfo.AppPaths.Hz()

        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(35, 35)
        Me.CheckBox8.Name = AppInfo.AppPaths.hA()
        Me.CheckBox8.Size = New System.Drawing.Size(144, 18)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = AppInfo.AppPaths.ha()
        Me.CheckBox8.UseVisualStyleBackColor = True

        ' Side3 holds only CheckBox5 in the first row and Label28 indented beneath it, on the same
        ' grid as the other side panels.
        Me.PanelNavigatorSide3.Controls.Add(Me.Label28)
        Me.PanelNavigatorSide3.Controls.Add(Me.CheckBox5)
        Me.PanelNavigatorSide3.Location = New System.Drawing.Point(1087, 232)
        Me.PanelNavigatorSide3.Name = AppInfo.AppPaths.hB()
        Me.PanelNavigatorSide3.Size = New System.Drawing.Size(525, 525)
        Me.PanelNavigatorSide3.TabIndex = 9

        ' AutoScaleDimensions records a 6x13 average character size for the layout font. With
        ' AutoScaleMode Font, the form compares this with its current font and scales each
        ' location and size per axis. For a font measuring 7x15, a 180x38 button becomes 210x44
        ' (180×7/6 and 38×15/13 ≈ 43.8).
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ' ClientSize excludes the window frame, and FormBorderStyle None below removes the frame,
        ' so the window's outer size equals 730x554.
        Me.ClientSize = New System.Drawing.Size(730, 554)
        ' Controls added earlier sit higher in the z-order: Side2 is frontmost and Panel5 is at
        ' the back. This order decides which panel draws on top if two are moved to overlap, and
        ' it breaks the TabIndex ties among the pages.
        Me.Controls.Add(Me.PanelNavigatorSide2)
        Me.Controls.Add(Me.PanelNavigatorSide1)
        Me.Controls.Add(Me.PanelNavigatorSide3)
        Me.Controls.Add(Me.Panel_Settings)
        Me.Controls.Add(Me.GetPanel12())
        Me.Controls.Add(Me.GetPanel13())
        Me.Controls.Add(Me.GetPanel6())
        Me.Controls.Add(Me.GetPanel11())
        Me.Controls.Add(Me.GetPanel10())
        Me.Controls.Add(Me.GetPanel1())
        Me.Controls.Add(Me.GetPanel9())
        Me.Controls.Add(Me.GetPanel2())
        Me.Controls.Add(Me.GetPanel5())
        ' Controls that set no Font of their own, such as all the buttons, the text box and the
        ' panels, inherit this 8.25-point font from the form. It is also the font that
        ' auto-scaling measures against the 6x13 recorded above.
        Me.Font = New System.Drawing.Font(AppInfo.AppPaths.FA(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' None removes the title bar and the sizing frame, so the system provides no caption to
        ' drag and no border to resize. The two box flags below still mark the form as neither
        ' maximizable nor minimizable.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = AppInfo.AppPaths.hb()
        ' The text still serves as the window's taskbar caption even though no title bar is drawn.
        Me.Text = AppInfo.AppPaths.hC()
        ' ResumeLayout(False) turns layout back on without running a pass, and the PerformLayout
        ' that follows runs one immediately. PerformLayout is called for each container holding
        ' AutoSize labels, check boxes, link labels or auto-sized picture boxes, so their measured
        ' sizes settle. Panels 3, 5, 7 and 10 and PanelSettings hold none and only resume.
        Me.GetPanel1().ResumeLayout(False)
        Me.GetPanel1().PerformLayout()
        ' Each EndInit closes the BeginInit made on the same picture box at the top.
        CType(Me.GetPictureBox3(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetPanel2().ResumeLayout(False)
        Me.GetPanel2().PerformLayout()
        CType(Me.GetPictureBox4(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetPictureBox2(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetPanel3().ResumeLayout(False)
        Me.GetPanel5().ResumeLayout(False)
        Me.GetPanel6().ResumeLayout(False)
        Me.GetPanel6().PerformLayout()
        CType(Me.GetPictureBox1(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetPanel7().ResumeLayout(False)
        Me.GetPanel9().ResumeLayout(False)
        Me.GetPanel9().PerformLayout()
        Me.GetPanel10().ResumeLayout(False)
        Me.GetPanel11().ResumeLayout(False)
        Me.GetPanel11().PerformLayout()
        Me.GetPanel12().ResumeLayout(False)
        Me.GetPanel12().PerformLayout()
        Me.GetPanel13().ResumeLayout(False)
        Me.GetPanel13().PerformLayout()
        Me.Panel_Settings.ResumeLayout(False)
        Me.PanelNavigatorSide1.ResumeLayout(False)
        Me.PanelNavigatorSide1.PerformLayout()
        Me.PanelNavigatorSide2.ResumeLayout(False)
        Me.PanelNavigatorSide2.PerformLayout()
        Me.PanelNavigatorSide3.ResumeLayout(False)
        Me.PanelNavigatorSide3.PerformLayout()
        ' The form resumes last, after all its children and again without an immediate pass, so
        ' its own layout runs the next time it is laid out, for example when it is shown.
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
