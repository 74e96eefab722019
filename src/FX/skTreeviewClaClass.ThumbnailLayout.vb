Option Explicit On

Imports SkClasses.Common
Imports System
Imports Microsoft.VisualBasic.Strings
Imports System.Security.AccessControl
Imports System.Collections.Generic
Imports System.Drawing.Image
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace FX
Partial Public Class skTreeviewClaClass

    ''' <summary>
    ''' Fills m_dicPointSize with eight layout sets: 25, 16, 9 and 4 photos per page, each numbered
    ''' from 0 and again from 1000. Dictionary.Add throws on a duplicate key, so this method can run
    ''' only once per dictionary.
    ''' </summary>
    Public Sub CtlTeigi()


        m_intEventF = 1

        ' This entry uses the same names as the SNwind fields that CtlResize reads: 2 rows by 2
        ' columns with intSoeji 3. The control entries that follow therefore use the prefix "3_",
        ' and CtlResize builds that key from SNW.intSoeji.
        m_dicPointSize.Add("4枚", "intTate = 2,intYoko = 2,intSoeji = 3,intKaishi=0, intyososu =4")
        m_dicPointSize.Add(LCase("3_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("3_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("3_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("3_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("3_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("3_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=true")
        m_dicPointSize.Add(LCase("3_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("3_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("3_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        m_dicPointSize.Add("9枚", "intTate = 3,intYoko = 3,intSoeji = 2,intKaishi=0, intyososu =9")
        m_dicPointSize.Add(LCase("2_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("2_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("2_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("2_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("2_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("2_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=true")
        m_dicPointSize.Add(LCase("2_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("2_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("2_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        m_dicPointSize.Add("16枚", "intTate = 4,intYoko = 4,intSoeji = 1,intKaishi=0, intyososu =16")
        m_dicPointSize.Add(LCase("1_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("1_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        ' The 16-per-page set moves label1, label2 and the check boxes 5 pixels lower than the
        ' other sets, to make room for a picture that is 80 high instead of 75.
        m_dicPointSize.Add(LCase("1_label1"), "top=85,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("1_label2"), "top=115,left=2,height=18,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("1_check1"), "top=115,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("1_check2"), "top=115,left=86,height=20,width=40,Visible = True,Enabled=true")
        m_dicPointSize.Add(LCase("1_picture1"), "top=5,left=5,height=80,width=125,Visible = True")
        ' At 140 high, this panel is 10 taller than in the other sets. CtlResize subtracts this
        ' height from the computed cell height to get the vertical offset.
        m_dicPointSize.Add(LCase("1_panel1"), "height=140,width=140,Visible = True")
        m_dicPointSize.Add(LCase("1_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        ' With intSoeji 0 the grid is 5 by 5, so all 25 created panels are used and CtlResize
        ' hides none of them.
        m_dicPointSize.Add("25枚", "intTate = 5,intYoko = 5,intSoeji = 0,intKaishi=0, intyososu =25")
        m_dicPointSize.Add(LCase("0_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("0_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("0_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("0_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("0_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("0_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=true")
        m_dicPointSize.Add(LCase("0_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("0_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("0_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        ' The "s" sets number their elements from 1000, so they address a second group of 25
        ' panels made by CtlMakeAll with intkaishi 1000. Their check2 entries have Enabled=false,
        ' unlike the 0-based sets.
        m_dicPointSize.Add("4枚s", "intTate = 2,intYoko = 2,intSoeji = 3,intKaishi=1000,intyososu = 4")
        m_dicPointSize.Add(LCase("3s_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("3s_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("3s_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("3s_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("3s_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("3s_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=false")
        m_dicPointSize.Add(LCase("3s_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("3s_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("3s_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        m_dicPointSize.Add("9枚s", "intTate = 3,intYoko = 3,intSoeji = 2,intKaishi=1000,intyososu = 9")
        m_dicPointSize.Add(LCase("2s_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("2s_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("2s_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("2s_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("2s_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("2s_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=false")
        m_dicPointSize.Add(LCase("2s_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("2s_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("2s_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        m_dicPointSize.Add("16枚s", "intTate = 4,intYoko = 4,intSoeji = 1,intKaishi=1000,intyososu = 16")
        m_dicPointSize.Add(LCase("1s_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("1s_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("1s_label1"), "top=85,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("1s_label2"), "top=115,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("1s_check1"), "top=115,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("1s_check2"), "top=115,left=86,height=20,width=40,Visible = True,Enabled=false")
        m_dicPointSize.Add(LCase("1s_picture1"), "top=5,left=5,height=80,width=125,Visible = True")
        ' In this 1000-based 16 set the panel height is 130, but picture1 stays 80 high and the
        ' labels stay at the lower 16-per-page positions.
        m_dicPointSize.Add(LCase("1s_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("1s_labelp"), "top=1,left=1,height=13,width=1,Visible = True")

        m_dicPointSize.Add("25枚s", "intTate = 5,intYoko = 5,intSoeji = 0,intKaishi=1000,intyososu = 25")
        m_dicPointSize.Add(LCase("0s_text1"), "top=1,left=2,height=1,width=1,Visible = false")
        m_dicPointSize.Add(LCase("0s_button1"), "top=1,left=2,height=1,width=1,text="",Visible = false")
        m_dicPointSize.Add(LCase("0s_label1"), "top=80,left=2,height=30,width=150,Visible = True")
        m_dicPointSize.Add(LCase("0s_label2"), "top=110,left=2,height=20,width=40,text=代表,Visible = True")
        m_dicPointSize.Add(LCase("0s_check1"), "top=110,left=44,height=20,width=40,Visible = false")
        m_dicPointSize.Add(LCase("0s_check2"), "top=110,left=86,height=20,width=40,Visible = True,Enabled=false")
        m_dicPointSize.Add(LCase("0s_picture1"), "top=5,left=5,height=75,width=125,Visible = True")
        m_dicPointSize.Add(LCase("0s_panel1"), "height=130,width=140,Visible = True")
        m_dicPointSize.Add(LCase("0s_labelp"), "top=1,left=1,height=13,width=1,Visible = True")


    End Sub



    ''' <summary>
    ''' Sets up the paging scroll bar for the current grid. One step moves one value, and a large
    ''' change moves one page of rows (intTate).
    ''' </summary>
    Public Sub Scrollver_int(ByRef VScroll As VScrollBar, ByVal SNW As SNwind, intYososu As Integer)

        VScroll.SmallChange = 1
        VScroll.LargeChange = SNW.intTate
        '最大値設定
        If IsNumeric(intYososu) = False Then
            intYososu = 0
        End If
        ' The number of rows needed is Int((count + columns - 1) / columns). For example, with 3
        ' columns and 3 rows, 8 photos give Int(10/3) = 3, which fits on one page, so Maximum
        ' becomes 1. 20 photos give Int(22/3) = 7, so Maximum becomes 7.
        If Int((intYososu + SNW.intYoko - 1) / SNW.intYoko) <= SNW.intTate Then
            VScroll.Maximum = 1
        Else
            VScroll.Maximum = Int((intYososu + SNW.intYoko - 1) / SNW.intYoko)
        End If

        '最小値設定
        VScroll.Minimum = 1
        ' Every call resets the bar to the first position, whatever value it held before.
        VScroll.Value = 1


    End Sub

    ''' <summary>
    ''' Recomputes cell sizes from the current size of flp. It then positions the child controls of
    ''' each panel in the active page, hides the panels the grid does not use, and, if a tree node
    ''' is selected, redraws the page through VScrollValueChanged.
    ''' </summary>
    Public Sub CtlResize(ByRef DicPrm As Dictionary(Of String, String), ByRef strYoso(,) As String, ByRef dicYosokey As Dictionary(Of String, String), ByRef tv As System.Windows.Forms.TreeView, ByVal flp As System.Windows.Forms.FlowLayoutPanel, ByRef VScroll As VScrollBar, SNW As SNwind, strRootPath As String)

        Dim intXoff, intYoff As Integer

        ' This flag stays True for the whole body, including the VScrollValueChanged call at the
        ' end.
        m_bolResizeF = True
        Dim intCntYoko, intCntTate As Integer

        Dim intflpWidth As Integer = flp.Width
        Dim intflpHeight As Integer = flp.Height

        Dim intHabeyoko, intHabetate As Integer

        ' The spacing is 10 pixels horizontally and 20 pixels per row vertically, with one extra
        ' 10 deducted from the height.
        intHabeyoko = 10
        intHabetate = intHabeyoko * 2

        Dim intImageWidth(3), intImageHeight(3) As Integer

        ' Index 0 is the 5-column case. For a panel 730 wide and 700 high: width is (730-40)/5 =
        ' 138, and height is (700-100-10)/5 = 118. CInt rounds half to even, so 152.5 becomes 152.
        intImageWidth(0) = CInt((intflpWidth - (intHabeyoko * 4)) / 5)
        intImageHeight(0) = CInt((intflpHeight - (intHabetate * 5) - (intHabeyoko * 1)) / 5)

        ' Indexes 1, 2 and 3 are the 4-, 3- and 2-column cases, matching intSoeji 1, 2 and 3 in
        ' the table. The 4- and 3-column widths both deduct three gaps.
        intImageWidth(1) = CInt((intflpWidth - (intHabeyoko * 3)) / 4)
        intImageHeight(1) = CInt((intflpHeight - (intHabetate * 4) - (intHabeyoko * 1)) / 4)

        intImageWidth(2) = CInt((intflpWidth - (intHabeyoko * 3)) / 3)
        intImageHeight(2) = CInt((intflpHeight - (intHabetate * 3) - (intHabeyoko * 1)) / 3)

        intImageWidth(3) = CInt((intflpWidth - (intHabeyoko * 2)) / 2)
        intImageHeight(3) = CInt((intflpHeight - (intHabetate * 2) - (intHabeyoko * 1)) / 2)

        ' The offsets are the computed cell size minus the panel size in the table. For example,
        ' in the 16 set with a 700-high area, the cell is 152 and the table height is 140, so
        ' intYoff is 12. The panel key never carries "s", so the 1000-based sets also read the
        ' 0-based panel entry.
        intXoff = intImageWidth(SNW.intSoeji) - skStringData.PrmGet(m_dicPointSize(SNW.intSoeji.ToString & LCase("_panel1")), "width", ",")
        intYoff = intImageHeight(SNW.intSoeji) - skStringData.PrmGet(m_dicPointSize(SNW.intSoeji.ToString & LCase("_panel1")), "height", ",")
        For intCntTate = 0 To SNW.intTate - 1
            For intCntYoko = 0 To SNW.intYoko - 1


                ' Elements are numbered row by row from intKaishi. For example, with 3 columns,
                ' row 1 and column 2 in the 1000 set give 3*1+2+1000 = 1005.
                Dim intYoso As Integer = SNW.intYoko * intCntTate + intCntYoko + SNW.intKaishi
                Dim strKensaku As String = ""
                ' "S" is lowercased by the setters. With intSoeji 2 this turns the key into
                ' "2s_button1", which selects the 1000-based entries.
                If SNW.intKaishi >= 1000 Then
                    strKensaku = "S"
                Else
                    strKensaku = ""
                End If

                ' Each setter looks up its control by prefix and element number, then applies the
                ' table entry for the current intSoeji and set.
                newButton1Set(CtlHairetu("Pbutton1", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_button1")

                newTextBox1Set(CtlHairetu("PText1", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_text1")

                newLabel1Set(CtlHairetu("Plabel1", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_label1")
                newLabel2Set(CtlHairetu("Plabel2", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_label2")

                newCheckBox1Set(CtlHairetu("Pcheck1", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_check1")
                newCheckBox2Set(CtlHairetu("Pcheck2", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_check2")

                newPictureBoxSet(CtlHairetu("Pimage1", intYoso), intXoff, intYoff, SNW.intSoeji, strKensaku & "_picture1")
                ' The panel receives the full computed cell size, not the table size, so the table
                ' size only feeds the offsets above.
                newpanelSet(CtlHairetu("PFrame1", intYoso), intImageWidth(SNW.intSoeji), intImageHeight(SNW.intSoeji))
                ' The second argument passed here is intYoff, not a row counter.
                newLabelPSet(CtlHairetu("labelP", intYoso), intYoff, SNW.intSoeji)


            Next
        Next


        ' Panels 0 to 24 exist in each group. Any number from rows*columns up to 24 is hidden; for
        ' a 3-by-3 grid that is elements 9 to 24. For 5 by 5 the loop does not run.
        For intYoso = (SNW.intTate * SNW.intYoko) To 24
            CtlHairetu("PFrame1", intYoso + SNW.intKaishi).Visible = False
        Next


        ' Cleared only now, so that it reads 1 during the layout above and 0 when
        ' VScrollValueChanged runs.
        m_intEventF = 0

        ' With no node selected, only the layout is updated and no page is redrawn.
        If tv.SelectedNode IsNot Nothing Then
            VScrollValueChanged(tv, flp, VScroll, strYoso, -100, SNW, strRootPath)

        End If
        m_bolResizeF = False

    End Sub


    ''' <summary>
    ''' Builds one group of 25 panels numbered from intkaishi. To create both numberings, call it
    ''' once with 0 and once with 1000.
    ''' </summary>
    Public Sub CtlMakeAll(ByRef frm As Form, ByRef flp As FlowLayoutPanel, intkaishi As Integer)

        CtlMakeSumNail(frm, flp, intkaishi)

    End Sub
    ''' <summary>
    ''' Creates 25 frame panels, each holding a button, a text box, two labels, two check boxes and
    ''' a picture box. Each frame is preceded in flp by its own hidden LabelP. The sizes and
    ''' locations set here are overwritten later, for the button, text box and frame, by the setters
    ''' CtlResize calls.
    ''' </summary>
    Private Sub CtlMakeSumNail(ByRef frm As Form, ByRef flp As System.Windows.Forms.FlowLayoutPanel, intKaishi As Integer)

        ' VB array bounds are inclusive, so 24 gives 25 elements (0 to 24). The loop below
        ' likewise runs 25 times.
        Dim intCntmax As Integer = 24
        Dim pButton1 As Button() = New Button(intCntmax) {} '領域を確保します
        Dim pText1 As TextBox() = New TextBox(intCntmax) {} '領域を確保します
        Dim pLabel1 As Label() = New Label(intCntmax) {} '領域を確保します
        Dim pLabel2 As Label() = New Label(intCntmax) {} '領域を確保します
        Dim pCheck1 As CheckBox() = New CheckBox(intCntmax) {} '領域を確保します
        Dim pCheck2 As CheckBox() = New CheckBox(intCntmax) {} '領域を確保します
        Dim pImage1 As PictureBox() = New PictureBox(intCntmax) {} '領域を確保します
        Dim pFrame1 As Panel() = New Panel(intCntmax) {} '領域を確保します
        Dim LabelP As Label() = New Label(intCntmax) {} '領域を確保します

        For intSumNailNo As Integer = intKaishi To intKaishi + intCntmax
            Dim intI As Integer = intSumNailNo - intKaishi

            pButton1(intI) = New Button
            ' Format with "00000#" always gives six digits; for example, 1003 becomes "001003".
            ' This matches the "000000" format SetflpIndex uses to find controls by name.
            pButton1(intI).Name = "Pbutton1" + Format(intSumNailNo, "00000#")
            pButton1(intI).Text = "Pbutton1" + Format(intSumNailNo, "00000#")
            pButton1(intI).Size = New Size(30, 30)
            pButton1(intI).Location = New Point(intI * 30, 30)

            pText1(intI) = New TextBox
            pText1(intI).Name = "PText1" + Format(intSumNailNo, "00000#")
            pText1(intI).Text = "PText1" + Format(intSumNailNo, "00000#")
            pText1(intI).Size = New Size(30, 30)
            pText1(intI).Location = New Point(intI * 30, 60)

            'pnlを生成し、そのなかにpButton1,pText1,Pcheck1,Pcheck2,Pimage1を置く
            pLabel1(intI) = New Label
            pLabel1(intI).Name = "PLabel1" + Format(intSumNailNo, "00000#")
            pLabel1(intI).Text = "PLabel1" + Format(intSumNailNo, "00000#")
            pLabel1(intI).Size = New Size(30, 30)
            pLabel1(intI).Location = New Point(intI * 30, 110)

            pLabel2(intI) = New Label
            pLabel2(intI).Name = "PLabel2" + Format(intSumNailNo, "00000#")
            pLabel2(intI).Text = "PLabel2" + Format(intSumNailNo, "00000#")
            pLabel2(intI).Size = New Size(30, 30)
            pLabel2(intI).Location = New Point(intI * 30, 160)

            pCheck1(intI) = New CheckBox
            pCheck1(intI).Name = "PCheck1" + Format(intSumNailNo, "00000#")
            pCheck1(intI).Text = "PCheck1" + Format(intSumNailNo, "00000#")
            pCheck1(intI).Size = New Size(30, 30)
            pCheck1(intI).Location = New Point(intI * 30, 210)

            pCheck2(intI) = New CheckBox
            pCheck2(intI).Name = "PCheck2" + Format(intSumNailNo, "00000#")
            pCheck2(intI).Text = "PCheck2" + Format(intSumNailNo, "00000#")
            pCheck2(intI).Size = New Size(30, 30)
            pCheck2(intI).Location = New Point(intI * 30, 260)

            pImage1(intI) = New PictureBox
            pImage1(intI).Name = "PImage1" + Format(intSumNailNo, "00000#")
            pImage1(intI).Text = "PImage1" + Format(intSumNailNo, "00000#")
            pImage1(intI).Size = New Size(30, 30)
            pImage1(intI).Location = New Point(intI * 30, 310)

            pFrame1(intI) = New Panel
            pFrame1(intI).Name = "PFrame1" + Format(intSumNailNo, "00000#")
            pFrame1(intI).Text = "PFrame1" + Format(intSumNailNo, "00000#")
            pFrame1(intI).Size = New Size(30, 30)
            ' The grey 3D frame is the only visual container. The seven child controls below are
            ' added to it and move with it.
            pFrame1(intI).BorderStyle = BorderStyle.Fixed3D
            pFrame1(intI).BackColor = Color.DarkGray
            pFrame1(intI).Controls.Add(pButton1(intI))
            pFrame1(intI).Controls.Add(pText1(intI))
            pFrame1(intI).Controls.Add(pLabel1(intI))
            pFrame1(intI).Controls.Add(pLabel2(intI))
            pFrame1(intI).Controls.Add(pCheck1(intI))
            pFrame1(intI).Controls.Add(pCheck2(intI))
            pFrame1(intI).Controls.Add(pImage1(intI))
            ' LabelP is added to flp directly rather than to the frame, so it takes its own slot
            ' in the flow just before its frame.
            LabelP(intI) = New Label
            LabelP(intI).Name = "LabelP" + Format(intSumNailNo, "00000#")
            LabelP(intI).Text = "LabelP" + Format(intSumNailNo, "00000#")
            LabelP(intI).Size = New Size(30, 30)
            LabelP(intI).Location = New Point(intI * 30, 10)
            LabelP(intI).Visible = False


            ' Adding LabelP first gives the flow order LabelP, frame, LabelP, frame, and so on,
            ' which SetflpIndex later restores.
            flp.Controls.Add(LabelP(intI))
            flp.Controls.Add(pFrame1(intI))
        Next
        ' Passing False resumes layout logic without forcing an immediate layout pass.
        frm.ResumeLayout(False)


    End Sub

    ''' <summary>
    ''' Moves the 50 controls of the group starting at intKaishi to the front of flp's flow order,
    ''' as LabelP/PFrame1 pairs. Any other group in flp ends up after them.
    ''' </summary>
    Public Sub SetflpIndex(ByRef flp As FlowLayoutPanel, intKaishi As Integer)
        For intI = 0 To 24
            ' For group element i, the label goes to index 2i and its frame to 2i+1. For example,
            ' element 3 of the 1000 group places "LabelP001003" at 6 and "PFrame1001003" at 7.
            flp.Controls.SetChildIndex(flp.Controls("LabelP" & (intI + intKaishi).ToString("000000")), (intI * 2))
            flp.Controls.SetChildIndex(flp.Controls("PFrame1" & (intI + intKaishi).ToString("000000")), (intI * 2) + 1)
        Next
        flp.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Shows the instruction text only when the second argument equals 1; any other value hides the
    ''' label. The height always comes from the table.
    ''' </summary>
    Private Sub newLabelPSet(ByRef control As Label, intCntTate As Integer, intSoeji As Integer)

        Dim strControl As String = "_labelP"
        strControl = LCase(strControl)
        If intCntTate = 1 Then
            control.Visible = True
            control.Text = "左写真ツリーのフォルダー名またはファイル名をクリックするとここに写真が表示されます。"
        Else
            control.Visible = False
        End If
        ' The key is built without "s", so the 1000-based sets read the same "_labelp" entries as
        ' the 0-based ones. Both have height 13.
        control.Height = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strControl), "height", ",")


    End Sub

    ''' <summary>
    ''' Makes the frame visible and sizes it. This undoes the hiding done by CtlResize when a grid
    ''' with more cells is laid out.
    ''' </summary>
    Private Sub newpanelSet(ByRef panel1 As System.Windows.Forms.Panel, intWidth As Integer, intHeight As Integer)

        panel1.Visible = True
        panel1.Width = intWidth
        panel1.Height = intHeight
    End Sub


    ''' <summary>
    ''' Left, width, height and text come straight from the table entry. Only top is shifted by
    ''' intYOff; intXOff is not applied.
    ''' </summary>
    Private Sub newButton1Set(ByRef control As Button, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True
        control.Left = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "left", ",")
        ' For example, the 16 set's button top of 1, with an offset of 12, lands at 13.
        control.Top = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "top", ",") + intYOff
        control.Width = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "width", ",")
        control.Height = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "height", ",")
        ' The text is whatever PrmGet returns for the "text" key of the entry.
        control.Text = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "text", ",")

    End Sub

    ''' <summary>
    ''' Works like newButton1Set, with the same table lookup and vertical shift, but also colours
    ''' the box coral.
    ''' </summary>
    Private Sub newTextBox1Set(ByRef control As System.Windows.Forms.TextBox, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True
        control.BackColor = Color.Coral
        control.Left = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "left", ",")
        control.Top = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "top", ",") + intYOff
        control.Width = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "width", ",")
        control.Height = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "height", ",")
        control.Text = skStringData.PrmGet(m_dicPointSize(intSoeji.ToString & strName), "text", ",")

    End Sub


End Class
End Namespace
