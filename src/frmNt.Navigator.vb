' Builds the book-and-chapter navigator beside a WebBrowser text view and keeps a chapter caption
' in step with scrolling. On load, each book panel gets a grid of numbered chapter labels, is
' collapsed to its title height and is wired to TitleLabel_Click, which keeps at most one panel
' open. A chapter label's name, such as MT3, is passed to the page's gotoChapter script.
' HtmlWin_Scroll maps the body's ScrollTop onto the ChptPos thresholds to pick the ChptText
' caption. When GetChptPosData is True, the same scroll handler instead records positions while a
' timer walks ChaptersTable, and the collected list is shown in Form1.
Partial Public Class frmNt
    Inherits System.Windows.Forms.Form

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' назначенные WebBrowser "горячие клавиши" не работают. Включаем их
        TextViewer.WebBrowserShortcutsEnabled = True

        ' The chapter counts given here sum to 260, the same as the number of ChptPos thresholds
        ' below. A count of 1 builds no chapter labels, so those books are opened from their title
        ' alone in TitleLabel_Click.
        PanelCardList = New List(Of PanelCard)
        PanelCardList.Add(CreatePanelCard(Panel_Sel_MT, Label_Sel_MT, 28))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_MK, Label_Sel_MK, 16))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_LK, Label_Sel_LK, 24))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_JH, Label_Sel_JH, 21))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_APG, Label_Sel_APG, 28))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_ROM, Label_Sel_ROM, 16))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_1KO, Label_Sel_1KO, 16))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_2KO, Label_Sel_2KO, 13))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_GAL, Label_Sel_GAL, 6))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_EPH, Label_Sel_EPH, 6))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_PHI, Label_Sel_PHI, 4))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_KOL, Label_Sel_KOL, 4))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_1TH, Label_Sel_1TH, 5))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_2TH, Label_Sel_2TH, 3))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_1TI, Label_Sel_1TI, 6))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_2TI, Label_Sel_2TI, 4))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_TIT, Label_Sel_TIT, 3))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_PHL, Label_Sel_PHL, 1))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_HEB, Label_Sel_HEB, 13))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_JAK, Label_Sel_JAK, 5))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_1PE, Label_Sel_1PE, 5))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_2PE, Label_Sel_2PE, 3))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_1JH, Label_Sel_1JH, 5))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_2JH, Label_Sel_2JH, 1))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_3JH, Label_Sel_3JH, 1))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_JUD, Label_Sel_JUD, 1))
        PanelCardList.Add(CreatePanelCard(Panel_Sel_OFF, Label_Sel_OFF, 22))

        Dim ctrl As Control
        Dim ctrl2 As Control
        ' Styles every panel directly inside NavFlowLayoutPanel and its child labels. Only
        ' Label_Sel titles get hover handlers here, while Label_Inp labels are just greyed.
        For Each ctrl In NavFlowLayoutPanel.Controls
            ctrl.BackColor = PanelCardColor

            For Each ctrl2 In ctrl.Controls
                If ctrl2.Name.StartsWith("Label_Sel") Then
                    ctrl2.BackColor = TitleLabelColor
                    AddHandler ctrl2.MouseEnter, AddressOf Label_MouseEnter
                    AddHandler ctrl2.MouseLeave, AddressOf Label_MouseLeave
                ElseIf ctrl2.Name.StartsWith("Label_Inp") Then
                    ctrl2.BackColor = TitleLabelColor
                    ctrl2.ForeColor = Color.DarkGray
                End If
            Next
        Next
        NavFlowLayoutPanel.BackColor = PanelCardColor

        Dim crd As PanelCard

        ' All cards start collapsed to the title strip. The title click handler does not use
        ' PanelCardList; it finds its card through the panel's Tag.
        For Each crd In PanelCardList
            crd.Panel.Height = BookPanelTitleHeight

            AddHandler crd.TitleLbl.Click, AddressOf TitleLabel_Click
        Next

        ' Set before any click, so TitleLabel_Click always has a panel to collapse.
        PrevBookPanel = Panel_Sel_MT

        ' Init runs before GetChapterText below reads the chapter captions from NtData.
        NtData.Init()
        PrepareTextForViewer()

        ' Ascending ScrollTop thresholds, 260 in all. HtmlWin_Scroll shows ChptText(i) for the
        ' first i whose value exceeds the current scroll position, so entry i is where caption i
        ' stops applying.
        ChptPos = New Integer() {1198, 2535, 3430, 4646, 6921, 8615, 10012, 11687, 13527, 15516, _
                                 17035, 19489, 22389, 23969, 25634, 27131, 28565, 30312, 31840, 33397, _
                                 35772, 37645, 39476, 41835, 43964, 47469, 50455, 51424, 53430, 54782, _
                                 56362, 58226, 60117, 62827, 64546, 66420, 68767, 71320, 72959, 75251, _
                                 76928, 80391, 82437, 83516, 86854, 89171, 90919, 92906, 94911, 97319, _
                                 99757, 102685, 105836, 107918, 110571, 113477, 115286, 116999, 118526, 120125, _
                                 121844, 123775, 125926, 128074, 129881, 133017, 135481, 137755, 139865, 140937, _
                                 142552, 144782, 146813, 149892, 152120, 154789, 156547, 158300, 160675, 162977, _
                                 164784, 166189, 167454, 169063, 170266, 172182, 174248, 175771, 177197, 178612, _
                                 180803, 182133, 183980, 186181, 186985, 189811, 191726, 193879, 196134, 197637, _
                                 199006, 201722, 203125, 205146, 207248, 209121, 210575, 212740, 214675, 216837, _
                                 218408, 220295, 221687, 223241, 224904, 227155, 228913, 230515, 231837, 233131, _
                                 234365, 235497, 236606, 237899, 239812, 241460, 242506, 244332, 245332, 246175, _
                                 247292, 248842, 250180, 251609, 252425, 253533, 254568, 255306, 256303, 258218, _
                                 258872, 260315, 261717, 263244, 264580, 265183, 267065, 269764, 270822, 272114, _
                                 272961, 273952, 274918, 276020, 276884, 277873, 278985, 279764, 280739, 282328, _
                                 283575, 284314, 285391, 286587, 288081, 289451, 290612, 291532, 292615, 293679, _
                                 294696, 296157, 297458, 298583, 299985, 301360, 302454, 303593, 305053, 306204, _
                                 307369, 308242, 308822, 309938, 310609, 311575, 312721, 313392, 314287, 315160, _
                                 316236, 316871, 317595, 318334, 319444, 320670, 321630, 322849, 323693, 324735, _
                                 325613, 326306, 327170, 328225, 328958, 330000, 330884, 331793, 332453, 333434, _
                                 334762, 335535, 337058, 338806, 340782, 342282, 343529, 344839, 346051, 346932, _
                                 347784, 348964, 350311, 351578, 352785, 353745, 354500, 355661, 356937, 358086, _
                                 358620, 360153, 361340, 362340, 363502, 364186, 364977, 366431, 367615, 369191, _
                                 370500, 371233, 372085, 373074, 374037, 374801, 376048, 376713, 377962, 379063, _
                                 380080, 381458, 381995, 383182, 384208, 385731, 387045, 388086, 389504, 428454}
        ChptText = NtData.GetChapterText()

        MarkCheckBox.Checked = True

        ' With False, the calibration textbox and button stay hidden, and HtmlWin_Scroll updates
        ' ChapterLabel instead of recording positions.
        GetChptPosData = False
        TextBox1.Visible = GetChptPosData
        CalculateChptPosButton.Visible = GetChptPosData
    End Sub

    Private Sub CalculateChptPosButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateChptPosButton.Click
        ' The first tick increments ChptPosRow before use, so row 0 is never navigated. Instead, a
        ' value is appended once the walk ends.
        ChptPosRow = 0
        ' Ticks come 100 ms apart and each one issues a single navigation, so positions recorded
        ' between ticks follow the order of the navigations.
        ChptPosTimer.Interval = 100
        ChptPosTimer.Start()

        Return
    End Sub

    Private Sub CalculateChptPos(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChptPosTimer.Tick
        Dim anchorId As String
        Dim r As DataRow
        Dim res As Integer

        ChptPosRow += 1
        If ChptPosRow < NtData.ChaptersTable.Rows.Count Then
            r = NtData.ChaptersTable.Rows(ChptPosRow)
            ' The anchor is the first two columns joined: book MT and chapter 3 give MT3, matching
            ' the chapter label names built by CreatePanelCard.
            anchorId = r(0).ToString + r(1).ToString
            r = Nothing

            Select Case anchorId
                Case "HEB1"
                    ' PHL1 has no row of its own in ChaptersTable, so it is visited just before
                    ' HEB1. Decrementing ChptPosRow makes the next tick read the HEB1 row again;
                    ' PHL1 is then already listed, so HEB1 is navigated normally.
                    If OneChapterBooksForChptPos.IndexOf("PHL1") < 0 Then
                        OneChapterBooksForChptPos += "PHL1;"
                        ChptPosRow -= 1
                        anchorId = "PHL1"
                    End If

                Case "OFF1"
                    ' The three single-chapter books before OFF1 are visited one per tick in this
                    ' order, 2JH1, 3JH1, JUD1. Each one decrements ChptPosRow so the OFF1 row is
                    ' revisited until all three are listed.
                    If OneChapterBooksForChptPos.IndexOf("2JH1") < 0 Then
                        OneChapterBooksForChptPos += "2JH1;"
                        ChptPosRow -= 1
                        anchorId = "2JH1"
                    ElseIf OneChapterBooksForChptPos.IndexOf("3JH1") < 0 Then
                        OneChapterBooksForChptPos += "3JH1;"
                        ChptPosRow -= 1
                        anchorId = "3JH1"
                    ElseIf OneChapterBooksForChptPos.IndexOf("JUD1") < 0 Then
                        OneChapterBooksForChptPos += "JUD1;"
                        ChptPosRow -= 1
                        anchorId = "JUD1"
                    End If
            End Select

            ' Тут скобка должна уже быть
            TextViewer.Url = New Uri("javascript:gotoChapter('" + anchorId + "');")
        Else
            ' Конец создания файла глав-позиций-на-странице
            ChptPosTimer.Stop()
            GetChptPosData = False
            ' +Добавляем перед 1-й главой MT ее позицию в самом начале
            res = CInt(TextBox1.Text.Split(","c)(0))
            ChptPosData.Append(CInt(res + res / 10).ToString())
            ' The collected comma-separated list is shown in the TextBox1 of a new Form1.
            Dim frm As New Form1()
            frm.TextBox1.Text = ChptPosData.ToString()
            frm.Show()
        End If
        Return
    End Sub

    ' Всерьез уже нужно поискать, отчего вставка веб-документа в формате текста
    ' вычисляет так долго, что не успевают проходить некоторые события окна?
    ' Решил этим тайм-аутом. 
    Private Sub Me_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Выбор вкладок, чтобы нарисовать ярлычки на вкладках, пока результат вставки
        ' текста неизвестен, потому что в этот момент формы вообще нет.
        ' За текстом можно следить в отладчике
        TabControl1.SelectTab("InfoTabPage")
        ' Selecting InfoTabPage first and NormalViewTabPage last leaves the normal view as the
        ' visible tab.
        TabControl1.SelectTab("NormalViewTabPage")
    End Sub

    Private Function CreatePanelCard(ByVal CrdPanel As Panel, ByVal TitleLbl As Label, _
                     ByVal ChaptersCount As Integer) As PanelCard
        ' Добавление панели с цифрами глав
        Dim offsX As Integer = -18
        Dim offsY As Integer = 5
        Dim startX As Integer
        Dim columnW As Integer = 32
        Dim rowH As Integer = 15

        Dim crd As New PanelCard
        Dim chpLbl As Label

        crd.Panel = CrdPanel
        crd.TitleLbl = TitleLbl
        crd.Panel.Height = BookPanelTitleHeight

        crd.ChpLabels = New List(Of Label)

        Dim col As Integer = 1
        Dim row As Integer = 0
        Dim maxH As Integer = 0
        Dim curH As Integer

        ' Column 1 starts at x = 1*32-18 = 14 and column 2 at 46.
        startX = col * columnW + offsX
        ' В панель не б помещаться столюко, что колонку надо усекать 10-ю ячейками
        If ChaptersCount > 1 Then
            ' Example for 13 chapters: chapters 1 to 10 fill column 1 at y = 20, 35 … 155. Chapter
            ' 11 resets row to 1 and moves to column 2 at x = 46, y = 20, so maxH ends at 155.
            For l As Integer = 1 To ChaptersCount
                row += 1
                If row > 10 Then
                    row = 1
                    col += 1

                    startX = col * columnW + offsX
                End If

                curH = row * rowH + offsY
                If maxH < curH Then
                    maxH = curH
                End If

                chpLbl = New Label()
                ' Substring(10) drops the 10-character prefix Label_Sel_, so Label_Sel_MT gives
                ' the names MT1, MT2 and so on, which GotoChapter passes to the page unchanged.
                chpLbl.Name = TitleLbl.Name.Substring(10) + l.ToString()
                chpLbl.Text = l.ToString()
                chpLbl.Font = New Font(New FontFamily("Microsoft Sans Serif"), 8.25F, FontStyle.Bold, GraphicsUnit.Point)
                chpLbl.Location = New Point(startX, curH)
                chpLbl.Size = New Size(21, 13)
                chpLbl.TextAlign = ContentAlignment.TopRight
                chpLbl.Parent = CrdPanel
                CrdPanel.Controls.Add(chpLbl)

                crd.ChpLabels.Add(chpLbl)

                AddHandler chpLbl.MouseEnter, AddressOf Label_MouseEnter
                AddHandler chpLbl.MouseLeave, AddressOf Label_MouseLeave
                AddHandler chpLbl.Click, AddressOf GotoChapter

            Next
        End If

        ' Adding 25 px below the last row gives the expanded height. That is 180 for ten or more
        ' chapters, 120 for six (6*15+5+25), and 25 when no labels were built.
        crd.MaxHeight = maxH + 25
        ' Tag lets TitleLabel_Click recover the card, and its MaxHeight, from the clicked title's
        ' parent panel.
        crd.Panel.Tag = crd
        Return crd
    End Function

    ''' <summary>
    ''' Shared by book titles and chapter labels. The sender is cast to Label, so this handler is
    ''' only wired to labels.
    ''' </summary>
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lbl As Label = CType(sender, Label)
        lbl.ForeColor = TextColorMouseover
    End Sub

    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lbl As Label = CType(sender, Label)
        lbl.ForeColor = TextColor
    End Sub

    Private Sub GotoChapter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The label's name is the anchor id, for example MT3.
        Dim lbl As Label = CType(sender, Label)

        ' Тут скобка должна уже быть
        TextViewer.Url = New Uri("javascript:gotoChapter('" + lbl.Name + "');")
    End Sub

    Private Sub TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctrl As Control
        Dim pnl As Panel
        Dim crd As PanelCard

        ' The title label must sit directly in its book panel, because its Parent is cast to
        ' Panel.
        ctrl = CType(sender, Control)
        pnl = CType(ctrl.Parent, Panel)

        ' Opening a collapsed panel first collapses the previously clicked one, so at most one
        ' stays open. Clicking the panel that is already open skips this step, and that panel is
        ' collapsed below.
        If pnl.Height = BookPanelTitleHeight Then
            PrevBookPanel.Height = BookPanelTitleHeight
        End If

        Select Case ctrl.Name
            ' These books have a chapter count of 1 and no chapter labels, so the title navigates
            ' straight to chapter 1 and the panel stays collapsed.
            Case "Label_Sel_PHL"
                TextViewer.Url = New Uri("javascript:gotoChapter('PHL1');")
            Case "Label_Sel_2JH"
                TextViewer.Url = New Uri("javascript:gotoChapter('2JH1');")
            Case "Label_Sel_3JH"
                TextViewer.Url = New Uri("javascript:gotoChapter('3JH1');")
            Case "Label_Sel_JUD"
                TextViewer.Url = New Uri("javascript:gotoChapter('JUD1');")

            Case Else
                If pnl.Height = BookPanelTitleHeight Then
                    crd = CType(pnl.Tag, PanelCard)
                    pnl.Height = crd.MaxHeight
                Else
                    pnl.Height = BookPanelTitleHeight
                End If
        End Select

        ' This is remembered even for one-chapter titles, whose panel is already at title height,
        ' so the next opening collapses it harmlessly.
        PrevBookPanel = pnl
    End Sub

    Private Sub TextViewer_DocumentCompleted(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles TextViewer.DocumentCompleted
        Dim win As HtmlWindow
        win = TextViewer.Document.Window
        ' The scroll handler is attached to the document's window each time a document finishes
        ' loading.
        AddHandler win.Scroll, AddressOf HtmlWin_Scroll
    End Sub

    Private Sub HtmlWin_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs)
        Dim ScrollTopCurrent As Integer
        Dim i As Integer

        ScrollTopCurrent = TextViewer.Document.Body.ScrollTop

        If GetChptPosData Then
            ' In calibration mode each scroll overwrites TextBox1 with the current position and
            ' appends it to ChptPosData. The last value is read back from TextBox1 when the timer
            ' walk ends.
            TextBox1.Text = ScrollTopCurrent.ToString + ","
            ChptPosData.Append(TextBox1.Text)
        Else
            ' Linear search for the first threshold above the position: ScrollTop 2000 is not
            ' below 1198 but is below 2535, so ChptText(1) is shown. At or beyond the last
            ' threshold the loop finds nothing, and the label keeps its text.
            For i = 0 To ChptText.Length - 1
                If ScrollTopCurrent < ChptPos(i) Then
                    ChapterLabel.Text = ChptText(i)
                    Exit For
                End If
            Next
        End If
    End Sub

End Class
