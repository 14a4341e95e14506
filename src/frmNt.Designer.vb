Partial Class frmNt
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    '"Windows Form-Designer" zum Modifizieren verwenden.  Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNt))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.NormalViewTabPage = New System.Windows.Forms.TabPage
        Me.CalculateChptPosButton = New System.Windows.Forms.Button
        Me.ChapterSelectTextBox = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ChapterLabel = New System.Windows.Forms.Label
        Me.TextViewer = New System.Windows.Forms.WebBrowser
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.NavFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel_Sel_MT = New System.Windows.Forms.Panel
        Me.Label_Inp_MT = New System.Windows.Forms.Label
        Me.Label_Sel_MT = New System.Windows.Forms.Label
        Me.Panel_Sel_MK = New System.Windows.Forms.Panel
        Me.Label_Inp_MK = New System.Windows.Forms.Label
        Me.Label_Sel_MK = New System.Windows.Forms.Label
        Me.Panel_Sel_LK = New System.Windows.Forms.Panel
        Me.Label_Inp_LK = New System.Windows.Forms.Label
        Me.Label_Sel_LK = New System.Windows.Forms.Label
        Me.Panel_Sel_JH = New System.Windows.Forms.Panel
        Me.Label_Inp_JH = New System.Windows.Forms.Label
        Me.Label_Sel_JH = New System.Windows.Forms.Label
        Me.Panel_Sel_APG = New System.Windows.Forms.Panel
        Me.Label_Inp_APG = New System.Windows.Forms.Label
        Me.Label_Sel_APG = New System.Windows.Forms.Label
        Me.Panel_Sel_ROM = New System.Windows.Forms.Panel
        Me.Label_Inp_ROM = New System.Windows.Forms.Label
        Me.Label_Sel_ROM = New System.Windows.Forms.Label
        Me.Panel_Sel_1KO = New System.Windows.Forms.Panel
        Me.Label_Inp_1KO = New System.Windows.Forms.Label
        Me.Label_Sel_1KO = New System.Windows.Forms.Label
        Me.Panel_Sel_2KO = New System.Windows.Forms.Panel
        Me.Label_Inp_2KO = New System.Windows.Forms.Label
        Me.Label_Sel_2KO = New System.Windows.Forms.Label
        Me.Panel_Sel_GAL = New System.Windows.Forms.Panel
        Me.Label_Inp_GAL = New System.Windows.Forms.Label
        Me.Label_Sel_GAL = New System.Windows.Forms.Label
        Me.Panel_Sel_EPH = New System.Windows.Forms.Panel
        Me.Label_Inp_EPH = New System.Windows.Forms.Label
        Me.Label_Sel_EPH = New System.Windows.Forms.Label
        Me.Panel_Sel_PHI = New System.Windows.Forms.Panel
        Me.Label_Inp_PHI = New System.Windows.Forms.Label
        Me.Label_Sel_PHI = New System.Windows.Forms.Label
        Me.Panel_Sel_KOL = New System.Windows.Forms.Panel
        Me.Label_Inp_KOL = New System.Windows.Forms.Label
        Me.Label_Sel_KOL = New System.Windows.Forms.Label
        Me.Panel_Sel_1TH = New System.Windows.Forms.Panel
        Me.Label_Inp_1TH = New System.Windows.Forms.Label
        Me.Label_Sel_1TH = New System.Windows.Forms.Label
        Me.Panel_Sel_2TH = New System.Windows.Forms.Panel
        Me.Label_Inp_2TH = New System.Windows.Forms.Label
        Me.Label_Sel_2TH = New System.Windows.Forms.Label
        Me.Panel_Sel_1TI = New System.Windows.Forms.Panel
        Me.Label_Inp_1TI = New System.Windows.Forms.Label
        Me.Label_Sel_1TI = New System.Windows.Forms.Label
        Me.Panel_Sel_2TI = New System.Windows.Forms.Panel
        Me.Label_Inp_2TI = New System.Windows.Forms.Label
        Me.Label_Sel_2TI = New System.Windows.Forms.Label
        Me.Panel_Sel_TIT = New System.Windows.Forms.Panel
        Me.Label_Inp_TIT = New System.Windows.Forms.Label
        Me.Label_Sel_TIT = New System.Windows.Forms.Label
        Me.Panel_Sel_PHL = New System.Windows.Forms.Panel
        Me.Label_Inp_PHL = New System.Windows.Forms.Label
        Me.Label_Sel_PHL = New System.Windows.Forms.Label
        Me.Panel_Sel_HEB = New System.Windows.Forms.Panel
        Me.Label_Inp_HEB = New System.Windows.Forms.Label
        Me.Label_Sel_HEB = New System.Windows.Forms.Label
        Me.Panel_Sel_JAK = New System.Windows.Forms.Panel
        Me.Label_Inp_JAK = New System.Windows.Forms.Label
        Me.Label_Sel_JAK = New System.Windows.Forms.Label
        Me.Panel_Sel_1PE = New System.Windows.Forms.Panel
        Me.Label_Inp_1PE = New System.Windows.Forms.Label
        Me.Label_Sel_1PE = New System.Windows.Forms.Label
        Me.Panel_Sel_2PE = New System.Windows.Forms.Panel
        Me.Label_Inp_2PE = New System.Windows.Forms.Label
        Me.Label_Sel_2PE = New System.Windows.Forms.Label
        Me.Panel_Sel_1JH = New System.Windows.Forms.Panel
        Me.Label_Inp_1JH = New System.Windows.Forms.Label
        Me.Label_Sel_1JH = New System.Windows.Forms.Label
        Me.Panel_Sel_2JH = New System.Windows.Forms.Panel
        Me.Label_Inp_2JH = New System.Windows.Forms.Label
        Me.Label_Sel_2JH = New System.Windows.Forms.Label
        Me.Panel_Sel_3JH = New System.Windows.Forms.Panel
        Me.Label_Inp_3JH = New System.Windows.Forms.Label
        Me.Label_Sel_3JH = New System.Windows.Forms.Label
        Me.Panel_Sel_JUD = New System.Windows.Forms.Panel
        Me.Label_Inp_JUD = New System.Windows.Forms.Label
        Me.Label_Sel_JUD = New System.Windows.Forms.Label
        Me.Panel_Sel_OFF = New System.Windows.Forms.Panel
        Me.Label_Inp_OFF = New System.Windows.Forms.Label
        Me.Label_Sel_OFF = New System.Windows.Forms.Label
        Me.SearchTabPage = New System.Windows.Forms.TabPage
        Me.SearchResultCountButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.HlpButton = New System.Windows.Forms.Button
        Me.MarkCheckBox = New System.Windows.Forms.CheckBox
        Me.SearchButton = New System.Windows.Forms.Button
        Me.CapCheckBox = New System.Windows.Forms.CheckBox
        Me.ResetButton = New System.Windows.Forms.Button
        Me.WholeWordsCheckBox = New System.Windows.Forms.CheckBox
        Me.SearchResultViewer = New System.Windows.Forms.WebBrowser
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.InfoTabPage = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.NormalViewTabPage.SuspendLayout()
        Me.NavFlowLayoutPanel.SuspendLayout()
        Me.Panel_Sel_MT.SuspendLayout()
        Me.Panel_Sel_MK.SuspendLayout()
        Me.Panel_Sel_LK.SuspendLayout()
        Me.Panel_Sel_JH.SuspendLayout()
        Me.Panel_Sel_APG.SuspendLayout()
        Me.Panel_Sel_ROM.SuspendLayout()
        Me.Panel_Sel_1KO.SuspendLayout()
        Me.Panel_Sel_2KO.SuspendLayout()
        Me.Panel_Sel_GAL.SuspendLayout()
        Me.Panel_Sel_EPH.SuspendLayout()
        Me.Panel_Sel_PHI.SuspendLayout()
        Me.Panel_Sel_KOL.SuspendLayout()
        Me.Panel_Sel_1TH.SuspendLayout()
        Me.Panel_Sel_2TH.SuspendLayout()
        Me.Panel_Sel_1TI.SuspendLayout()
        Me.Panel_Sel_2TI.SuspendLayout()
        Me.Panel_Sel_TIT.SuspendLayout()
        Me.Panel_Sel_PHL.SuspendLayout()
        Me.Panel_Sel_HEB.SuspendLayout()
        Me.Panel_Sel_JAK.SuspendLayout()
        Me.Panel_Sel_1PE.SuspendLayout()
        Me.Panel_Sel_2PE.SuspendLayout()
        Me.Panel_Sel_1JH.SuspendLayout()
        Me.Panel_Sel_2JH.SuspendLayout()
        Me.Panel_Sel_3JH.SuspendLayout()
        Me.Panel_Sel_JUD.SuspendLayout()
        Me.Panel_Sel_OFF.SuspendLayout()
        Me.SearchTabPage.SuspendLayout()
        Me.InfoTabPage.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.NormalViewTabPage)
        Me.TabControl1.Controls.Add(Me.SearchTabPage)
        Me.TabControl1.Controls.Add(Me.InfoTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(0, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(625, 715)
        Me.TabControl1.TabIndex = 0
        '
        'NormalViewTabPage
        '
        Me.NormalViewTabPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NormalViewTabPage.Controls.Add(Me.CalculateChptPosButton)
        Me.NormalViewTabPage.Controls.Add(Me.ChapterSelectTextBox)
        Me.NormalViewTabPage.Controls.Add(Me.TextBox1)
        Me.NormalViewTabPage.Controls.Add(Me.ChapterLabel)
        Me.NormalViewTabPage.Controls.Add(Me.TextViewer)
        Me.NormalViewTabPage.Controls.Add(Me.Panel2)
        Me.NormalViewTabPage.Controls.Add(Me.NavFlowLayoutPanel)
        Me.NormalViewTabPage.Location = New System.Drawing.Point(4, 22)
        Me.NormalViewTabPage.Name = "NormalViewTabPage"
        Me.NormalViewTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.NormalViewTabPage.Size = New System.Drawing.Size(617, 689)
        Me.NormalViewTabPage.TabIndex = 0
        Me.NormalViewTabPage.Text = "Anzeigen"
        '
        'CalculateChptPosButton
        '
        Me.CalculateChptPosButton.Location = New System.Drawing.Point(486, 4)
        Me.CalculateChptPosButton.Name = "CalculateChptPosButton"
        Me.CalculateChptPosButton.Size = New System.Drawing.Size(108, 23)
        Me.CalculateChptPosButton.TabIndex = 5
        Me.CalculateChptPosButton.Text = "CalculateChptPos"
        Me.CalculateChptPosButton.UseVisualStyleBackColor = True
        '
        'ChapterSelectTextBox
        '
        Me.ChapterSelectTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChapterSelectTextBox.Location = New System.Drawing.Point(6, 5)
        Me.ChapterSelectTextBox.Name = "ChapterSelectTextBox"
        Me.ChapterSelectTextBox.Size = New System.Drawing.Size(160, 20)
        Me.ChapterSelectTextBox.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(400, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.TabIndex = 3
        '
        'ChapterLabel
        '
        Me.ChapterLabel.AutoSize = True
        Me.ChapterLabel.BackColor = System.Drawing.Color.White
        Me.ChapterLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChapterLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.ChapterLabel.Location = New System.Drawing.Point(195, 9)
        Me.ChapterLabel.Name = "ChapterLabel"
        Me.ChapterLabel.Size = New System.Drawing.Size(80, 14)
        Me.ChapterLabel.TabIndex = 2
        Me.ChapterLabel.Text = "Matthäus 1"
        '
        'TextViewer
        '
        Me.TextViewer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextViewer.Location = New System.Drawing.Point(188, 30)
        Me.TextViewer.MinimumSize = New System.Drawing.Size(20, 20)
        Me.TextViewer.Name = "TextViewer"
        Me.TextViewer.Size = New System.Drawing.Size(429, 659)
        Me.TextViewer.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(188, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 26)
        Me.Panel2.TabIndex = 4
        '
        'NavFlowLayoutPanel
        '
        Me.NavFlowLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NavFlowLayoutPanel.AutoScroll = True
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_MT)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_MK)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_LK)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_JH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_APG)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_ROM)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_1KO)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_2KO)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_GAL)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_EPH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_PHI)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_KOL)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_1TH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_2TH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_1TI)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_2TI)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_TIT)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_PHL)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_HEB)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_JAK)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_1PE)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_2PE)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_1JH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_2JH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_3JH)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_JUD)
        Me.NavFlowLayoutPanel.Controls.Add(Me.Panel_Sel_OFF)
        Me.NavFlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.NavFlowLayoutPanel.Location = New System.Drawing.Point(6, 30)
        Me.NavFlowLayoutPanel.Name = "NavFlowLayoutPanel"
        Me.NavFlowLayoutPanel.Size = New System.Drawing.Size(178, 658)
        Me.NavFlowLayoutPanel.TabIndex = 0
        Me.NavFlowLayoutPanel.WrapContents = False
        '
        'Panel_Sel_MT
        '
        Me.Panel_Sel_MT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_MT.Controls.Add(Me.Label_Inp_MT)
        Me.Panel_Sel_MT.Controls.Add(Me.Label_Sel_MT)
        Me.Panel_Sel_MT.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel_MT.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_MT.Name = "Panel_Sel_MT"
        Me.Panel_Sel_MT.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_MT.TabIndex = 0
        '
        'Label_Inp_MT
        '
        Me.Label_Inp_MT.AutoSize = True
        Me.Label_Inp_MT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_MT.Location = New System.Drawing.Point(134, 0)
        Me.Label_Inp_MT.Name = "Label_Inp_MT"
        Me.Label_Inp_MT.Size = New System.Drawing.Size(23, 13)
        Me.Label_Inp_MT.TabIndex = 1
        Me.Label_Inp_MT.Text = "MT"
        Me.Label_Inp_MT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_MT
        '
        Me.Label_Sel_MT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_MT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_MT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_MT.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_MT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_MT.Name = "Label_Sel_MT"
        Me.Label_Sel_MT.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_MT.TabIndex = 0
        Me.Label_Sel_MT.Text = "Matthäus"
        '
        'Panel_Sel_MK
        '
        Me.Panel_Sel_MK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_MK.Controls.Add(Me.Label_Inp_MK)
        Me.Panel_Sel_MK.Controls.Add(Me.Label_Sel_MK)
        Me.Panel_Sel_MK.Location = New System.Drawing.Point(0, 20)
        Me.Panel_Sel_MK.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_MK.Name = "Panel_Sel_MK"
        Me.Panel_Sel_MK.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_MK.TabIndex = 1
        '
        'Label_Inp_MK
        '
        Me.Label_Inp_MK.AutoSize = True
        Me.Label_Inp_MK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_MK.Location = New System.Drawing.Point(134, 0)
        Me.Label_Inp_MK.Name = "Label_Inp_MK"
        Me.Label_Inp_MK.Size = New System.Drawing.Size(23, 13)
        Me.Label_Inp_MK.TabIndex = 3
        Me.Label_Inp_MK.Text = "MK"
        Me.Label_Inp_MK.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_MK
        '
        Me.Label_Sel_MK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_MK.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_MK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_MK.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_MK.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_MK.Name = "Label_Sel_MK"
        Me.Label_Sel_MK.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_MK.TabIndex = 2
        Me.Label_Sel_MK.Text = "Markus"
        '
        'Panel_Sel_LK
        '
        Me.Panel_Sel_LK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_LK.Controls.Add(Me.Label_Inp_LK)
        Me.Panel_Sel_LK.Controls.Add(Me.Label_Sel_LK)
        Me.Panel_Sel_LK.Location = New System.Drawing.Point(0, 40)
        Me.Panel_Sel_LK.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_LK.Name = "Panel_Sel_LK"
        Me.Panel_Sel_LK.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_LK.TabIndex = 2
        '
        'Label_Inp_LK
        '
        Me.Label_Inp_LK.AutoSize = True
        Me.Label_Inp_LK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_LK.Location = New System.Drawing.Point(144, 0)
        Me.Label_Inp_LK.Name = "Label_Inp_LK"
        Me.Label_Inp_LK.Size = New System.Drawing.Size(13, 13)
        Me.Label_Inp_LK.TabIndex = 4
        Me.Label_Inp_LK.Text = "L"
        Me.Label_Inp_LK.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_LK
        '
        Me.Label_Sel_LK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_LK.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_LK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_LK.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_LK.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_LK.Name = "Label_Sel_LK"
        Me.Label_Sel_LK.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_LK.TabIndex = 3
        Me.Label_Sel_LK.Text = "Lukas"
        '
        'Panel_Sel_JH
        '
        Me.Panel_Sel_JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_JH.Controls.Add(Me.Label_Inp_JH)
        Me.Panel_Sel_JH.Controls.Add(Me.Label_Sel_JH)
        Me.Panel_Sel_JH.Location = New System.Drawing.Point(0, 60)
        Me.Panel_Sel_JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_JH.Name = "Panel_Sel_JH"
        Me.Panel_Sel_JH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_JH.TabIndex = 4
        '
        'Label_Inp_JH
        '
        Me.Label_Inp_JH.AutoSize = True
        Me.Label_Inp_JH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_JH.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_JH.Name = "Label_Inp_JH"
        Me.Label_Inp_JH.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_JH.TabIndex = 5
        Me.Label_Inp_JH.Text = "JH"
        Me.Label_Inp_JH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_JH
        '
        Me.Label_Sel_JH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_JH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_JH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_JH.Name = "Label_Sel_JH"
        Me.Label_Sel_JH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_JH.TabIndex = 3
        Me.Label_Sel_JH.Text = "Johannes"
        '
        'Panel_Sel_APG
        '
        Me.Panel_Sel_APG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_APG.Controls.Add(Me.Label_Inp_APG)
        Me.Panel_Sel_APG.Controls.Add(Me.Label_Sel_APG)
        Me.Panel_Sel_APG.Location = New System.Drawing.Point(0, 80)
        Me.Panel_Sel_APG.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_APG.Name = "Panel_Sel_APG"
        Me.Panel_Sel_APG.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_APG.TabIndex = 5
        '
        'Label_Inp_APG
        '
        Me.Label_Inp_APG.AutoSize = True
        Me.Label_Inp_APG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_APG.Location = New System.Drawing.Point(143, 0)
        Me.Label_Inp_APG.Name = "Label_Inp_APG"
        Me.Label_Inp_APG.Size = New System.Drawing.Size(14, 13)
        Me.Label_Inp_APG.TabIndex = 6
        Me.Label_Inp_APG.Text = "A"
        Me.Label_Inp_APG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_APG
        '
        Me.Label_Sel_APG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_APG.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_APG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_APG.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_APG.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_APG.Name = "Label_Sel_APG"
        Me.Label_Sel_APG.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_APG.TabIndex = 3
        Me.Label_Sel_APG.Text = "Apostelgeschichte"
        '
        'Panel_Sel_ROM
        '
        Me.Panel_Sel_ROM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_ROM.Controls.Add(Me.Label_Inp_ROM)
        Me.Panel_Sel_ROM.Controls.Add(Me.Label_Sel_ROM)
        Me.Panel_Sel_ROM.Location = New System.Drawing.Point(0, 100)
        Me.Panel_Sel_ROM.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_ROM.Name = "Panel_Sel_ROM"
        Me.Panel_Sel_ROM.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_ROM.TabIndex = 5
        '
        'Label_Inp_ROM
        '
        Me.Label_Inp_ROM.AutoSize = True
        Me.Label_Inp_ROM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_ROM.Location = New System.Drawing.Point(142, 0)
        Me.Label_Inp_ROM.Name = "Label_Inp_ROM"
        Me.Label_Inp_ROM.Size = New System.Drawing.Size(15, 13)
        Me.Label_Inp_ROM.TabIndex = 7
        Me.Label_Inp_ROM.Text = "R"
        Me.Label_Inp_ROM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_ROM
        '
        Me.Label_Sel_ROM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_ROM.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_ROM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_ROM.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_ROM.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_ROM.Name = "Label_Sel_ROM"
        Me.Label_Sel_ROM.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_ROM.TabIndex = 3
        Me.Label_Sel_ROM.Text = "Römer"
        '
        'Panel_Sel_1KO
        '
        Me.Panel_Sel_1KO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_1KO.Controls.Add(Me.Label_Inp_1KO)
        Me.Panel_Sel_1KO.Controls.Add(Me.Label_Sel_1KO)
        Me.Panel_Sel_1KO.Location = New System.Drawing.Point(0, 120)
        Me.Panel_Sel_1KO.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_1KO.Name = "Panel_Sel_1KO"
        Me.Panel_Sel_1KO.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_1KO.TabIndex = 6
        '
        'Label_Inp_1KO
        '
        Me.Label_Inp_1KO.AutoSize = True
        Me.Label_Inp_1KO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_1KO.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_1KO.Name = "Label_Inp_1KO"
        Me.Label_Inp_1KO.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_1KO.TabIndex = 8
        Me.Label_Inp_1KO.Text = "1K"
        Me.Label_Inp_1KO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_1KO
        '
        Me.Label_Sel_1KO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_1KO.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_1KO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_1KO.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_1KO.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_1KO.Name = "Label_Sel_1KO"
        Me.Label_Sel_1KO.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_1KO.TabIndex = 3
        Me.Label_Sel_1KO.Text = "1.Korinther"
        '
        'Panel_Sel_2KO
        '
        Me.Panel_Sel_2KO.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_2KO.Controls.Add(Me.Label_Inp_2KO)
        Me.Panel_Sel_2KO.Controls.Add(Me.Label_Sel_2KO)
        Me.Panel_Sel_2KO.Location = New System.Drawing.Point(0, 140)
        Me.Panel_Sel_2KO.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_2KO.Name = "Panel_Sel_2KO"
        Me.Panel_Sel_2KO.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_2KO.TabIndex = 7
        '
        'Label_Inp_2KO
        '
        Me.Label_Inp_2KO.AutoSize = True
        Me.Label_Inp_2KO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_2KO.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_2KO.Name = "Label_Inp_2KO"
        Me.Label_Inp_2KO.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_2KO.TabIndex = 8
        Me.Label_Inp_2KO.Text = "2K"
        Me.Label_Inp_2KO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_2KO
        '
        Me.Label_Sel_2KO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_2KO.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_2KO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_2KO.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_2KO.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_2KO.Name = "Label_Sel_2KO"
        Me.Label_Sel_2KO.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_2KO.TabIndex = 3
        Me.Label_Sel_2KO.Text = "2.Korinther"
        '
        'Panel_Sel_GAL
        '
        Me.Panel_Sel_GAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_GAL.Controls.Add(Me.Label_Inp_GAL)
        Me.Panel_Sel_GAL.Controls.Add(Me.Label_Sel_GAL)
        Me.Panel_Sel_GAL.Location = New System.Drawing.Point(0, 160)
        Me.Panel_Sel_GAL.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_GAL.Name = "Panel_Sel_GAL"
        Me.Panel_Sel_GAL.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_GAL.TabIndex = 8
        '
        'Label_Inp_GAL
        '
        Me.Label_Inp_GAL.AutoSize = True
        Me.Label_Inp_GAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_GAL.Location = New System.Drawing.Point(142, 0)
        Me.Label_Inp_GAL.Name = "Label_Inp_GAL"
        Me.Label_Inp_GAL.Size = New System.Drawing.Size(15, 13)
        Me.Label_Inp_GAL.TabIndex = 9
        Me.Label_Inp_GAL.Text = "G"
        Me.Label_Inp_GAL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_GAL
        '
        Me.Label_Sel_GAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_GAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_GAL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_GAL.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_GAL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_GAL.Name = "Label_Sel_GAL"
        Me.Label_Sel_GAL.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_GAL.TabIndex = 3
        Me.Label_Sel_GAL.Text = "Galater"
        '
        'Panel_Sel_EPH
        '
        Me.Panel_Sel_EPH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_EPH.Controls.Add(Me.Label_Inp_EPH)
        Me.Panel_Sel_EPH.Controls.Add(Me.Label_Sel_EPH)
        Me.Panel_Sel_EPH.Location = New System.Drawing.Point(0, 180)
        Me.Panel_Sel_EPH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_EPH.Name = "Panel_Sel_EPH"
        Me.Panel_Sel_EPH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_EPH.TabIndex = 8
        '
        'Label_Inp_EPH
        '
        Me.Label_Inp_EPH.AutoSize = True
        Me.Label_Inp_EPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_EPH.Location = New System.Drawing.Point(143, 0)
        Me.Label_Inp_EPH.Name = "Label_Inp_EPH"
        Me.Label_Inp_EPH.Size = New System.Drawing.Size(14, 13)
        Me.Label_Inp_EPH.TabIndex = 9
        Me.Label_Inp_EPH.Text = "E"
        Me.Label_Inp_EPH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_EPH
        '
        Me.Label_Sel_EPH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_EPH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_EPH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_EPH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_EPH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_EPH.Name = "Label_Sel_EPH"
        Me.Label_Sel_EPH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_EPH.TabIndex = 3
        Me.Label_Sel_EPH.Text = "Epheser"
        '
        'Panel_Sel_PHI
        '
        Me.Panel_Sel_PHI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_PHI.Controls.Add(Me.Label_Inp_PHI)
        Me.Panel_Sel_PHI.Controls.Add(Me.Label_Sel_PHI)
        Me.Panel_Sel_PHI.Location = New System.Drawing.Point(0, 200)
        Me.Panel_Sel_PHI.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_PHI.Name = "Panel_Sel_PHI"
        Me.Panel_Sel_PHI.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_PHI.TabIndex = 9
        '
        'Label_Inp_PHI
        '
        Me.Label_Inp_PHI.AutoSize = True
        Me.Label_Inp_PHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_PHI.Location = New System.Drawing.Point(132, 0)
        Me.Label_Inp_PHI.Name = "Label_Inp_PHI"
        Me.Label_Inp_PHI.Size = New System.Drawing.Size(25, 13)
        Me.Label_Inp_PHI.TabIndex = 10
        Me.Label_Inp_PHI.Text = "PHI"
        Me.Label_Inp_PHI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_PHI
        '
        Me.Label_Sel_PHI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_PHI.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_PHI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_PHI.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_PHI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_PHI.Name = "Label_Sel_PHI"
        Me.Label_Sel_PHI.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_PHI.TabIndex = 3
        Me.Label_Sel_PHI.Text = "Philipper"
        '
        'Panel_Sel_KOL
        '
        Me.Panel_Sel_KOL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_KOL.Controls.Add(Me.Label_Inp_KOL)
        Me.Panel_Sel_KOL.Controls.Add(Me.Label_Sel_KOL)
        Me.Panel_Sel_KOL.Location = New System.Drawing.Point(0, 220)
        Me.Panel_Sel_KOL.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_KOL.Name = "Panel_Sel_KOL"
        Me.Panel_Sel_KOL.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_KOL.TabIndex = 9
        '
        'Label_Inp_KOL
        '
        Me.Label_Inp_KOL.AutoSize = True
        Me.Label_Inp_KOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_KOL.Location = New System.Drawing.Point(143, 0)
        Me.Label_Inp_KOL.Name = "Label_Inp_KOL"
        Me.Label_Inp_KOL.Size = New System.Drawing.Size(14, 13)
        Me.Label_Inp_KOL.TabIndex = 10
        Me.Label_Inp_KOL.Text = "K"
        Me.Label_Inp_KOL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_KOL
        '
        Me.Label_Sel_KOL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_KOL.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_KOL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_KOL.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_KOL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_KOL.Name = "Label_Sel_KOL"
        Me.Label_Sel_KOL.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_KOL.TabIndex = 3
        Me.Label_Sel_KOL.Text = "Kolosser"
        '
        'Panel_Sel_1TH
        '
        Me.Panel_Sel_1TH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_1TH.Controls.Add(Me.Label_Inp_1TH)
        Me.Panel_Sel_1TH.Controls.Add(Me.Label_Sel_1TH)
        Me.Panel_Sel_1TH.Location = New System.Drawing.Point(0, 240)
        Me.Panel_Sel_1TH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_1TH.Name = "Panel_Sel_1TH"
        Me.Panel_Sel_1TH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_1TH.TabIndex = 9
        '
        'Label_Inp_1TH
        '
        Me.Label_Inp_1TH.AutoSize = True
        Me.Label_Inp_1TH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_1TH.Location = New System.Drawing.Point(129, 0)
        Me.Label_Inp_1TH.Name = "Label_Inp_1TH"
        Me.Label_Inp_1TH.Size = New System.Drawing.Size(28, 13)
        Me.Label_Inp_1TH.TabIndex = 11
        Me.Label_Inp_1TH.Text = "1TH"
        Me.Label_Inp_1TH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_1TH
        '
        Me.Label_Sel_1TH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_1TH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_1TH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_1TH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_1TH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_1TH.Name = "Label_Sel_1TH"
        Me.Label_Sel_1TH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_1TH.TabIndex = 3
        Me.Label_Sel_1TH.Text = "1.Thessalonicher"
        '
        'Panel_Sel_2TH
        '
        Me.Panel_Sel_2TH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_2TH.Controls.Add(Me.Label_Inp_2TH)
        Me.Panel_Sel_2TH.Controls.Add(Me.Label_Sel_2TH)
        Me.Panel_Sel_2TH.Location = New System.Drawing.Point(0, 260)
        Me.Panel_Sel_2TH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_2TH.Name = "Panel_Sel_2TH"
        Me.Panel_Sel_2TH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_2TH.TabIndex = 9
        '
        'Label_Inp_2TH
        '
        Me.Label_Inp_2TH.AutoSize = True
        Me.Label_Inp_2TH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_2TH.Location = New System.Drawing.Point(129, 0)
        Me.Label_Inp_2TH.Name = "Label_Inp_2TH"
        Me.Label_Inp_2TH.Size = New System.Drawing.Size(28, 13)
        Me.Label_Inp_2TH.TabIndex = 12
        Me.Label_Inp_2TH.Text = "2TH"
        Me.Label_Inp_2TH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_2TH
        '
        Me.Label_Sel_2TH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_2TH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_2TH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_2TH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_2TH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_2TH.Name = "Label_Sel_2TH"
        Me.Label_Sel_2TH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_2TH.TabIndex = 3
        Me.Label_Sel_2TH.Text = "2.Thessalonicher"
        '
        'Panel_Sel_1TI
        '
        Me.Panel_Sel_1TI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_1TI.Controls.Add(Me.Label_Inp_1TI)
        Me.Panel_Sel_1TI.Controls.Add(Me.Label_Sel_1TI)
        Me.Panel_Sel_1TI.Location = New System.Drawing.Point(0, 280)
        Me.Panel_Sel_1TI.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_1TI.Name = "Panel_Sel_1TI"
        Me.Panel_Sel_1TI.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_1TI.TabIndex = 9
        '
        'Label_Inp_1TI
        '
        Me.Label_Inp_1TI.AutoSize = True
        Me.Label_Inp_1TI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_1TI.Location = New System.Drawing.Point(134, 0)
        Me.Label_Inp_1TI.Name = "Label_Inp_1TI"
        Me.Label_Inp_1TI.Size = New System.Drawing.Size(23, 13)
        Me.Label_Inp_1TI.TabIndex = 12
        Me.Label_Inp_1TI.Text = "1TI"
        Me.Label_Inp_1TI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_1TI
        '
        Me.Label_Sel_1TI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_1TI.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_1TI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_1TI.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_1TI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_1TI.Name = "Label_Sel_1TI"
        Me.Label_Sel_1TI.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_1TI.TabIndex = 3
        Me.Label_Sel_1TI.Text = "1.Timotheus"
        '
        'Panel_Sel_2TI
        '
        Me.Panel_Sel_2TI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_2TI.Controls.Add(Me.Label_Inp_2TI)
        Me.Panel_Sel_2TI.Controls.Add(Me.Label_Sel_2TI)
        Me.Panel_Sel_2TI.Location = New System.Drawing.Point(0, 300)
        Me.Panel_Sel_2TI.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_2TI.Name = "Panel_Sel_2TI"
        Me.Panel_Sel_2TI.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_2TI.TabIndex = 10
        '
        'Label_Inp_2TI
        '
        Me.Label_Inp_2TI.AutoSize = True
        Me.Label_Inp_2TI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_2TI.Location = New System.Drawing.Point(134, 0)
        Me.Label_Inp_2TI.Name = "Label_Inp_2TI"
        Me.Label_Inp_2TI.Size = New System.Drawing.Size(23, 13)
        Me.Label_Inp_2TI.TabIndex = 13
        Me.Label_Inp_2TI.Text = "2TI"
        Me.Label_Inp_2TI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_2TI
        '
        Me.Label_Sel_2TI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_2TI.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_2TI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_2TI.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_2TI.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_2TI.Name = "Label_Sel_2TI"
        Me.Label_Sel_2TI.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_2TI.TabIndex = 3
        Me.Label_Sel_2TI.Text = "2.Timotheus"
        '
        'Panel_Sel_TIT
        '
        Me.Panel_Sel_TIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_TIT.Controls.Add(Me.Label_Inp_TIT)
        Me.Panel_Sel_TIT.Controls.Add(Me.Label_Sel_TIT)
        Me.Panel_Sel_TIT.Location = New System.Drawing.Point(0, 320)
        Me.Panel_Sel_TIT.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_TIT.Name = "Panel_Sel_TIT"
        Me.Panel_Sel_TIT.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_TIT.TabIndex = 10
        '
        'Label_Inp_TIT
        '
        Me.Label_Inp_TIT.AutoSize = True
        Me.Label_Inp_TIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_TIT.Location = New System.Drawing.Point(143, 0)
        Me.Label_Inp_TIT.Name = "Label_Inp_TIT"
        Me.Label_Inp_TIT.Size = New System.Drawing.Size(14, 13)
        Me.Label_Inp_TIT.TabIndex = 14
        Me.Label_Inp_TIT.Text = "T"
        Me.Label_Inp_TIT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_TIT
        '
        Me.Label_Sel_TIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_TIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_TIT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_TIT.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_TIT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_TIT.Name = "Label_Sel_TIT"
        Me.Label_Sel_TIT.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_TIT.TabIndex = 3
        Me.Label_Sel_TIT.Text = "Titus"
        '
        'Panel_Sel_PHL
        '
        Me.Panel_Sel_PHL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_PHL.Controls.Add(Me.Label_Inp_PHL)
        Me.Panel_Sel_PHL.Controls.Add(Me.Label_Sel_PHL)
        Me.Panel_Sel_PHL.Location = New System.Drawing.Point(0, 340)
        Me.Panel_Sel_PHL.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_PHL.Name = "Panel_Sel_PHL"
        Me.Panel_Sel_PHL.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_PHL.TabIndex = 10
        '
        'Label_Inp_PHL
        '
        Me.Label_Inp_PHL.AutoSize = True
        Me.Label_Inp_PHL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_PHL.Location = New System.Drawing.Point(129, 0)
        Me.Label_Inp_PHL.Name = "Label_Inp_PHL"
        Me.Label_Inp_PHL.Size = New System.Drawing.Size(28, 13)
        Me.Label_Inp_PHL.TabIndex = 14
        Me.Label_Inp_PHL.Text = "PHL"
        Me.Label_Inp_PHL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_PHL
        '
        Me.Label_Sel_PHL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_PHL.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_PHL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_PHL.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_PHL.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_PHL.Name = "Label_Sel_PHL"
        Me.Label_Sel_PHL.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_PHL.TabIndex = 3
        Me.Label_Sel_PHL.Text = "Philemon"
        '
        'Panel_Sel_HEB
        '
        Me.Panel_Sel_HEB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_HEB.Controls.Add(Me.Label_Inp_HEB)
        Me.Panel_Sel_HEB.Controls.Add(Me.Label_Sel_HEB)
        Me.Panel_Sel_HEB.Location = New System.Drawing.Point(0, 360)
        Me.Panel_Sel_HEB.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_HEB.Name = "Panel_Sel_HEB"
        Me.Panel_Sel_HEB.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_HEB.TabIndex = 10
        '
        'Label_Inp_HEB
        '
        Me.Label_Inp_HEB.AutoSize = True
        Me.Label_Inp_HEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_HEB.Location = New System.Drawing.Point(142, 0)
        Me.Label_Inp_HEB.Name = "Label_Inp_HEB"
        Me.Label_Inp_HEB.Size = New System.Drawing.Size(15, 13)
        Me.Label_Inp_HEB.TabIndex = 14
        Me.Label_Inp_HEB.Text = "H"
        Me.Label_Inp_HEB.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_HEB
        '
        Me.Label_Sel_HEB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_HEB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_HEB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_HEB.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_HEB.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_HEB.Name = "Label_Sel_HEB"
        Me.Label_Sel_HEB.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_HEB.TabIndex = 3
        Me.Label_Sel_HEB.Text = "Hebräer"
        '
        'Panel_Sel_JAK
        '
        Me.Panel_Sel_JAK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_JAK.Controls.Add(Me.Label_Inp_JAK)
        Me.Panel_Sel_JAK.Controls.Add(Me.Label_Sel_JAK)
        Me.Panel_Sel_JAK.Location = New System.Drawing.Point(0, 380)
        Me.Panel_Sel_JAK.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_JAK.Name = "Panel_Sel_JAK"
        Me.Panel_Sel_JAK.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_JAK.TabIndex = 10
        '
        'Label_Inp_JAK
        '
        Me.Label_Inp_JAK.AutoSize = True
        Me.Label_Inp_JAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_JAK.Location = New System.Drawing.Point(138, 0)
        Me.Label_Inp_JAK.Name = "Label_Inp_JAK"
        Me.Label_Inp_JAK.Size = New System.Drawing.Size(19, 13)
        Me.Label_Inp_JAK.TabIndex = 15
        Me.Label_Inp_JAK.Text = "JA"
        Me.Label_Inp_JAK.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_JAK
        '
        Me.Label_Sel_JAK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_JAK.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_JAK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_JAK.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_JAK.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_JAK.Name = "Label_Sel_JAK"
        Me.Label_Sel_JAK.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_JAK.TabIndex = 3
        Me.Label_Sel_JAK.Text = "Jakobus"
        '
        'Panel_Sel_1PE
        '
        Me.Panel_Sel_1PE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_1PE.Controls.Add(Me.Label_Inp_1PE)
        Me.Panel_Sel_1PE.Controls.Add(Me.Label_Sel_1PE)
        Me.Panel_Sel_1PE.Location = New System.Drawing.Point(0, 400)
        Me.Panel_Sel_1PE.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_1PE.Name = "Panel_Sel_1PE"
        Me.Panel_Sel_1PE.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_1PE.TabIndex = 11
        '
        'Label_Inp_1PE
        '
        Me.Label_Inp_1PE.AutoSize = True
        Me.Label_Inp_1PE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_1PE.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_1PE.Name = "Label_Inp_1PE"
        Me.Label_Inp_1PE.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_1PE.TabIndex = 16
        Me.Label_Inp_1PE.Text = "1P"
        Me.Label_Inp_1PE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_1PE
        '
        Me.Label_Sel_1PE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_1PE.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_1PE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_1PE.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_1PE.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_1PE.Name = "Label_Sel_1PE"
        Me.Label_Sel_1PE.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_1PE.TabIndex = 3
        Me.Label_Sel_1PE.Text = "1.Petrus"
        '
        'Panel_Sel_2PE
        '
        Me.Panel_Sel_2PE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_2PE.Controls.Add(Me.Label_Inp_2PE)
        Me.Panel_Sel_2PE.Controls.Add(Me.Label_Sel_2PE)
        Me.Panel_Sel_2PE.Location = New System.Drawing.Point(0, 420)
        Me.Panel_Sel_2PE.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_2PE.Name = "Panel_Sel_2PE"
        Me.Panel_Sel_2PE.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_2PE.TabIndex = 11
        '
        'Label_Inp_2PE
        '
        Me.Label_Inp_2PE.AutoSize = True
        Me.Label_Inp_2PE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_2PE.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_2PE.Name = "Label_Inp_2PE"
        Me.Label_Inp_2PE.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_2PE.TabIndex = 17
        Me.Label_Inp_2PE.Text = "2P"
        Me.Label_Inp_2PE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_2PE
        '
        Me.Label_Sel_2PE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_2PE.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_2PE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_2PE.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_2PE.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_2PE.Name = "Label_Sel_2PE"
        Me.Label_Sel_2PE.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_2PE.TabIndex = 3
        Me.Label_Sel_2PE.Text = "2.Petrus"
        '
        'Panel_Sel_1JH
        '
        Me.Panel_Sel_1JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_1JH.Controls.Add(Me.Label_Inp_1JH)
        Me.Panel_Sel_1JH.Controls.Add(Me.Label_Sel_1JH)
        Me.Panel_Sel_1JH.Location = New System.Drawing.Point(0, 440)
        Me.Panel_Sel_1JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_1JH.Name = "Panel_Sel_1JH"
        Me.Panel_Sel_1JH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_1JH.TabIndex = 11
        '
        'Label_Inp_1JH
        '
        Me.Label_Inp_1JH.AutoSize = True
        Me.Label_Inp_1JH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_1JH.Location = New System.Drawing.Point(139, 0)
        Me.Label_Inp_1JH.Name = "Label_Inp_1JH"
        Me.Label_Inp_1JH.Size = New System.Drawing.Size(18, 13)
        Me.Label_Inp_1JH.TabIndex = 17
        Me.Label_Inp_1JH.Text = "1J"
        Me.Label_Inp_1JH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_1JH
        '
        Me.Label_Sel_1JH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_1JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_1JH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_1JH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_1JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_1JH.Name = "Label_Sel_1JH"
        Me.Label_Sel_1JH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_1JH.TabIndex = 3
        Me.Label_Sel_1JH.Text = "1.Johannes"
        '
        'Panel_Sel_2JH
        '
        Me.Panel_Sel_2JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_2JH.Controls.Add(Me.Label_Inp_2JH)
        Me.Panel_Sel_2JH.Controls.Add(Me.Label_Sel_2JH)
        Me.Panel_Sel_2JH.Location = New System.Drawing.Point(0, 460)
        Me.Panel_Sel_2JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_2JH.Name = "Panel_Sel_2JH"
        Me.Panel_Sel_2JH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_2JH.TabIndex = 11
        '
        'Label_Inp_2JH
        '
        Me.Label_Inp_2JH.AutoSize = True
        Me.Label_Inp_2JH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_2JH.Location = New System.Drawing.Point(139, 0)
        Me.Label_Inp_2JH.Name = "Label_Inp_2JH"
        Me.Label_Inp_2JH.Size = New System.Drawing.Size(18, 13)
        Me.Label_Inp_2JH.TabIndex = 18
        Me.Label_Inp_2JH.Text = "2J"
        Me.Label_Inp_2JH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_2JH
        '
        Me.Label_Sel_2JH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_2JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_2JH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_2JH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_2JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_2JH.Name = "Label_Sel_2JH"
        Me.Label_Sel_2JH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_2JH.TabIndex = 3
        Me.Label_Sel_2JH.Text = "2.Johannes"
        '
        'Panel_Sel_3JH
        '
        Me.Panel_Sel_3JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_3JH.Controls.Add(Me.Label_Inp_3JH)
        Me.Panel_Sel_3JH.Controls.Add(Me.Label_Sel_3JH)
        Me.Panel_Sel_3JH.Location = New System.Drawing.Point(0, 480)
        Me.Panel_Sel_3JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_3JH.Name = "Panel_Sel_3JH"
        Me.Panel_Sel_3JH.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_3JH.TabIndex = 11
        '
        'Label_Inp_3JH
        '
        Me.Label_Inp_3JH.AutoSize = True
        Me.Label_Inp_3JH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_3JH.Location = New System.Drawing.Point(144, 0)
        Me.Label_Inp_3JH.Name = "Label_Inp_3JH"
        Me.Label_Inp_3JH.Size = New System.Drawing.Size(13, 13)
        Me.Label_Inp_3JH.TabIndex = 19
        Me.Label_Inp_3JH.Text = "3"
        Me.Label_Inp_3JH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_3JH
        '
        Me.Label_Sel_3JH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_3JH.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_3JH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_3JH.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_3JH.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_3JH.Name = "Label_Sel_3JH"
        Me.Label_Sel_3JH.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_3JH.TabIndex = 3
        Me.Label_Sel_3JH.Text = "3.Johannes"
        '
        'Panel_Sel_JUD
        '
        Me.Panel_Sel_JUD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_JUD.Controls.Add(Me.Label_Inp_JUD)
        Me.Panel_Sel_JUD.Controls.Add(Me.Label_Sel_JUD)
        Me.Panel_Sel_JUD.Location = New System.Drawing.Point(0, 500)
        Me.Panel_Sel_JUD.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_JUD.Name = "Panel_Sel_JUD"
        Me.Panel_Sel_JUD.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_JUD.TabIndex = 11
        '
        'Label_Inp_JUD
        '
        Me.Label_Inp_JUD.AutoSize = True
        Me.Label_Inp_JUD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_JUD.Location = New System.Drawing.Point(137, 0)
        Me.Label_Inp_JUD.Name = "Label_Inp_JUD"
        Me.Label_Inp_JUD.Size = New System.Drawing.Size(20, 13)
        Me.Label_Inp_JUD.TabIndex = 20
        Me.Label_Inp_JUD.Text = "JU"
        Me.Label_Inp_JUD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_JUD
        '
        Me.Label_Sel_JUD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_JUD.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_JUD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_JUD.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_JUD.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_JUD.Name = "Label_Sel_JUD"
        Me.Label_Sel_JUD.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_JUD.TabIndex = 3
        Me.Label_Sel_JUD.Text = "Judas"
        '
        'Panel_Sel_OFF
        '
        Me.Panel_Sel_OFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel_Sel_OFF.Controls.Add(Me.Label_Inp_OFF)
        Me.Panel_Sel_OFF.Controls.Add(Me.Label_Sel_OFF)
        Me.Panel_Sel_OFF.Location = New System.Drawing.Point(0, 520)
        Me.Panel_Sel_OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Sel_OFF.Name = "Panel_Sel_OFF"
        Me.Panel_Sel_OFF.Size = New System.Drawing.Size(160, 20)
        Me.Panel_Sel_OFF.TabIndex = 12
        '
        'Label_Inp_OFF
        '
        Me.Label_Inp_OFF.AutoSize = True
        Me.Label_Inp_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Inp_OFF.Location = New System.Drawing.Point(142, 0)
        Me.Label_Inp_OFF.Name = "Label_Inp_OFF"
        Me.Label_Inp_OFF.Size = New System.Drawing.Size(15, 13)
        Me.Label_Inp_OFF.TabIndex = 21
        Me.Label_Inp_OFF.Text = "O"
        Me.Label_Inp_OFF.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Sel_OFF
        '
        Me.Label_Sel_OFF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Sel_OFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label_Sel_OFF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sel_OFF.Location = New System.Drawing.Point(0, 0)
        Me.Label_Sel_OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Sel_OFF.Name = "Label_Sel_OFF"
        Me.Label_Sel_OFF.Size = New System.Drawing.Size(160, 16)
        Me.Label_Sel_OFF.TabIndex = 3
        Me.Label_Sel_OFF.Text = "Offenbarung"
        '
        'SearchTabPage
        '
        Me.SearchTabPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchTabPage.Controls.Add(Me.SearchResultCountButton)
        Me.SearchTabPage.Controls.Add(Me.PrintButton)
        Me.SearchTabPage.Controls.Add(Me.HlpButton)
        Me.SearchTabPage.Controls.Add(Me.MarkCheckBox)
        Me.SearchTabPage.Controls.Add(Me.SearchButton)
        Me.SearchTabPage.Controls.Add(Me.CapCheckBox)
        Me.SearchTabPage.Controls.Add(Me.ResetButton)
        Me.SearchTabPage.Controls.Add(Me.WholeWordsCheckBox)
        Me.SearchTabPage.Controls.Add(Me.SearchResultViewer)
        Me.SearchTabPage.Controls.Add(Me.SearchTextBox)
        Me.SearchTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SearchTabPage.Name = "SearchTabPage"
        Me.SearchTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SearchTabPage.Size = New System.Drawing.Size(617, 689)
        Me.SearchTabPage.TabIndex = 1
        Me.SearchTabPage.Text = "Suchen"
        '
        'SearchResultCountButton
        '
        Me.SearchResultCountButton.Enabled = False
        Me.SearchResultCountButton.Location = New System.Drawing.Point(90, 44)
        Me.SearchResultCountButton.Margin = New System.Windows.Forms.Padding(1)
        Me.SearchResultCountButton.Name = "SearchResultCountButton"
        Me.SearchResultCountButton.Size = New System.Drawing.Size(70, 23)
        Me.SearchResultCountButton.TabIndex = 10
        Me.SearchResultCountButton.Text = "0x"
        Me.SearchResultCountButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Enabled = False
        Me.PrintButton.Location = New System.Drawing.Point(234, 44)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(1)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(70, 23)
        Me.PrintButton.TabIndex = 9
        Me.PrintButton.Text = "Drucken"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'HlpButton
        '
        Me.HlpButton.Location = New System.Drawing.Point(306, 44)
        Me.HlpButton.Margin = New System.Windows.Forms.Padding(1)
        Me.HlpButton.Name = "HlpButton"
        Me.HlpButton.Size = New System.Drawing.Size(70, 23)
        Me.HlpButton.TabIndex = 8
        Me.HlpButton.Text = "Hilfe"
        Me.HlpButton.UseVisualStyleBackColor = True
        '
        'MarkCheckBox
        '
        Me.MarkCheckBox.AutoSize = True
        Me.MarkCheckBox.Location = New System.Drawing.Point(420, 53)
        Me.MarkCheckBox.Margin = New System.Windows.Forms.Padding(1)
        Me.MarkCheckBox.Name = "MarkCheckBox"
        Me.MarkCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.MarkCheckBox.TabIndex = 7
        Me.MarkCheckBox.Text = "Fundstellen markieren"
        Me.MarkCheckBox.UseVisualStyleBackColor = True
        '
        'SearchButton
        '
        Me.SearchButton.Enabled = False
        Me.SearchButton.Location = New System.Drawing.Point(18, 44)
        Me.SearchButton.Margin = New System.Windows.Forms.Padding(1)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(70, 23)
        Me.SearchButton.TabIndex = 1
        Me.SearchButton.Text = "Suchen"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'CapCheckBox
        '
        Me.CapCheckBox.AutoSize = True
        Me.CapCheckBox.Location = New System.Drawing.Point(420, 34)
        Me.CapCheckBox.Margin = New System.Windows.Forms.Padding(1)
        Me.CapCheckBox.Name = "CapCheckBox"
        Me.CapCheckBox.Size = New System.Drawing.Size(180, 17)
        Me.CapCheckBox.TabIndex = 6
        Me.CapCheckBox.Text = "Groß-/Kleinschreibung beachten"
        Me.CapCheckBox.UseVisualStyleBackColor = True
        '
        'ResetButton
        '
        Me.ResetButton.Enabled = False
        Me.ResetButton.Location = New System.Drawing.Point(162, 44)
        Me.ResetButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(70, 23)
        Me.ResetButton.TabIndex = 4
        Me.ResetButton.Text = "Leeren"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'WholeWordsCheckBox
        '
        Me.WholeWordsCheckBox.AutoSize = True
        Me.WholeWordsCheckBox.Location = New System.Drawing.Point(420, 15)
        Me.WholeWordsCheckBox.Margin = New System.Windows.Forms.Padding(1)
        Me.WholeWordsCheckBox.Name = "WholeWordsCheckBox"
        Me.WholeWordsCheckBox.Size = New System.Drawing.Size(142, 17)
        Me.WholeWordsCheckBox.TabIndex = 5
        Me.WholeWordsCheckBox.Text = "Nur ganze Wörter finden"
        Me.WholeWordsCheckBox.UseVisualStyleBackColor = True
        '
        'SearchResultViewer
        '
        Me.SearchResultViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchResultViewer.Location = New System.Drawing.Point(0, 85)
        Me.SearchResultViewer.MinimumSize = New System.Drawing.Size(20, 20)
        Me.SearchResultViewer.Name = "SearchResultViewer"
        Me.SearchResultViewer.Size = New System.Drawing.Size(614, 608)
        Me.SearchResultViewer.TabIndex = 3
        '
        'SearchTextBox
        '
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.Location = New System.Drawing.Point(18, 17)
        Me.SearchTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(358, 20)
        Me.SearchTextBox.TabIndex = 0
        '
        'InfoTabPage
        '
        Me.InfoTabPage.Controls.Add(Me.TableLayoutPanel1)
        Me.InfoTabPage.Location = New System.Drawing.Point(4, 22)
        Me.InfoTabPage.Name = "InfoTabPage"
        Me.InfoTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoTabPage.Size = New System.Drawing.Size(617, 689)
        Me.InfoTabPage.TabIndex = 2
        Me.InfoTabPage.Text = "Info"
        Me.InfoTabPage.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(611, 683)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(158, 184)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 224)
        Me.Panel1.TabIndex = 4
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(-4, 186)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(297, 22)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.musterhaus-medien.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(294, 97)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "NEUES TESTAMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Anzeigen und Suchen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version: 1.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright 2008" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Autor: Max Mustermann"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 79)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Text: Das Neue Testament" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Auflage 2005" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright" & " 1993" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MUSTERHAUS MEDIEN GmbH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12345 Musterstadt, Beispielweg 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.Location = New System.Drawing.Point(261, 724)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(90, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Schließen"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'frmNt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 754)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(640, 1000)
        Me.MinimumSize = New System.Drawing.Size(640, 80)
        Me.Name = "frmNt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Das Neue Testament"
        Me.TabControl1.ResumeLayout(False)
        Me.NormalViewTabPage.ResumeLayout(False)
        Me.NormalViewTabPage.PerformLayout()
        Me.NavFlowLayoutPanel.ResumeLayout(False)
        Me.Panel_Sel_MT.ResumeLayout(False)
        Me.Panel_Sel_MT.PerformLayout()
        Me.Panel_Sel_MK.ResumeLayout(False)
        Me.Panel_Sel_MK.PerformLayout()
        Me.Panel_Sel_LK.ResumeLayout(False)
        Me.Panel_Sel_LK.PerformLayout()
        Me.Panel_Sel_JH.ResumeLayout(False)
        Me.Panel_Sel_JH.PerformLayout()
        Me.Panel_Sel_APG.ResumeLayout(False)
        Me.Panel_Sel_APG.PerformLayout()
        Me.Panel_Sel_ROM.ResumeLayout(False)
        Me.Panel_Sel_ROM.PerformLayout()
        Me.Panel_Sel_1KO.ResumeLayout(False)
        Me.Panel_Sel_1KO.PerformLayout()
        Me.Panel_Sel_2KO.ResumeLayout(False)
        Me.Panel_Sel_2KO.PerformLayout()
        Me.Panel_Sel_GAL.ResumeLayout(False)
        Me.Panel_Sel_GAL.PerformLayout()
        Me.Panel_Sel_EPH.ResumeLayout(False)
        Me.Panel_Sel_EPH.PerformLayout()
        Me.Panel_Sel_PHI.ResumeLayout(False)
        Me.Panel_Sel_PHI.PerformLayout()
        Me.Panel_Sel_KOL.ResumeLayout(False)
        Me.Panel_Sel_KOL.PerformLayout()
        Me.Panel_Sel_1TH.ResumeLayout(False)
        Me.Panel_Sel_1TH.PerformLayout()
        Me.Panel_Sel_2TH.ResumeLayout(False)
        Me.Panel_Sel_2TH.PerformLayout()
        Me.Panel_Sel_1TI.ResumeLayout(False)
        Me.Panel_Sel_1TI.PerformLayout()
        Me.Panel_Sel_2TI.ResumeLayout(False)
        Me.Panel_Sel_2TI.PerformLayout()
        Me.Panel_Sel_TIT.ResumeLayout(False)
        Me.Panel_Sel_TIT.PerformLayout()
        Me.Panel_Sel_PHL.ResumeLayout(False)
        Me.Panel_Sel_PHL.PerformLayout()
        Me.Panel_Sel_HEB.ResumeLayout(False)
        Me.Panel_Sel_HEB.PerformLayout()
        Me.Panel_Sel_JAK.ResumeLayout(False)
        Me.Panel_Sel_JAK.PerformLayout()
        Me.Panel_Sel_1PE.ResumeLayout(False)
        Me.Panel_Sel_1PE.PerformLayout()
        Me.Panel_Sel_2PE.ResumeLayout(False)
        Me.Panel_Sel_2PE.PerformLayout()
        Me.Panel_Sel_1JH.ResumeLayout(False)
        Me.Panel_Sel_1JH.PerformLayout()
        Me.Panel_Sel_2JH.ResumeLayout(False)
        Me.Panel_Sel_2JH.PerformLayout()
        Me.Panel_Sel_3JH.ResumeLayout(False)
        Me.Panel_Sel_3JH.PerformLayout()
        Me.Panel_Sel_JUD.ResumeLayout(False)
        Me.Panel_Sel_JUD.PerformLayout()
        Me.Panel_Sel_OFF.ResumeLayout(False)
        Me.Panel_Sel_OFF.PerformLayout()
        Me.SearchTabPage.ResumeLayout(False)
        Me.SearchTabPage.PerformLayout()
        Me.InfoTabPage.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents NormalViewTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SearchTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchResultViewer As System.Windows.Forms.WebBrowser
    Friend WithEvents NavFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel_Sel_MT As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_MT As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_MK As System.Windows.Forms.Panel
    Friend WithEvents Panel_Sel_LK As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_MK As System.Windows.Forms.Label
    Friend WithEvents Label_Sel_LK As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_JH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_JH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_APG As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_APG As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_ROM As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_ROM As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_1KO As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_1KO As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_2KO As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_2KO As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_GAL As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_GAL As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_EPH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_EPH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_PHI As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_PHI As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_KOL As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_KOL As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_1TH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_1TH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_2TH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_2TH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_1TI As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_1TI As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_2TI As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_2TI As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_TIT As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_TIT As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_PHL As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_PHL As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_HEB As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_HEB As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_JAK As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_JAK As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_1PE As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_1PE As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_2PE As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_2PE As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_1JH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_1JH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_2JH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_2JH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_3JH As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_3JH As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_JUD As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_JUD As System.Windows.Forms.Label
    Friend WithEvents Panel_Sel_OFF As System.Windows.Forms.Panel
    Friend WithEvents Label_Sel_OFF As System.Windows.Forms.Label
    Friend WithEvents TextViewer As System.Windows.Forms.WebBrowser
    Friend WithEvents InfoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CapCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WholeWordsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents MarkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents HlpButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ChapterLabel As System.Windows.Forms.Label
    Friend WithEvents SearchResultCountButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ChapterSelectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label_Inp_MT As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_MK As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_LK As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_JH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_APG As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_ROM As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_1KO As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_2KO As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_GAL As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_EPH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_PHI As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_KOL As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_1TH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_2TH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_1TI As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_2TI As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_TIT As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_PHL As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_HEB As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_JAK As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_1PE As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_2PE As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_1JH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_2JH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_3JH As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_JUD As System.Windows.Forms.Label
    Friend WithEvents Label_Inp_OFF As System.Windows.Forms.Label
    Friend WithEvents CalculateChptPosButton As System.Windows.Forms.Button
    Private WithEvents HtmlW As HtmlWindow

End Class
