Partial Class frmNt
    Inherits System.Windows.Forms.Form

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
