Partial Class MELRETIX
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox_board_lj_3_close As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_board_lj_4_close As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_board_lj_2_close As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_board_lj_1_close As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rx97 As System.Windows.Forms.TextBox
    Friend WithEvents rx99 As System.Windows.Forms.TextBox
    Friend WithEvents rx87 As System.Windows.Forms.TextBox
    Friend WithEvents rx96 As System.Windows.Forms.TextBox
    Friend WithEvents rx88 As System.Windows.Forms.TextBox
    Friend WithEvents rx89 As System.Windows.Forms.TextBox
    Friend WithEvents rx90 As System.Windows.Forms.TextBox
    Friend WithEvents rx91 As System.Windows.Forms.TextBox
    Friend WithEvents rx93 As System.Windows.Forms.TextBox
    Friend WithEvents rx94 As System.Windows.Forms.TextBox
    Friend WithEvents rx95 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents fr_valvecurve As System.Windows.Forms.GroupBox
    Friend WithEvents rx111 As System.Windows.Forms.TextBox
    Friend WithEvents rx110 As System.Windows.Forms.TextBox
    Friend WithEvents rx109 As System.Windows.Forms.TextBox
    Friend WithEvents rx108 As System.Windows.Forms.TextBox
    Friend WithEvents rx107 As System.Windows.Forms.TextBox
    Friend WithEvents rx106 As System.Windows.Forms.TextBox
    Friend WithEvents rx105 As System.Windows.Forms.TextBox
    Friend WithEvents rx104 As System.Windows.Forms.TextBox
    Friend WithEvents rx103 As System.Windows.Forms.TextBox
    Friend WithEvents rx102 As System.Windows.Forms.TextBox
    Friend WithEvents rx101 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Shape_vk0 As System.Windows.Forms.Panel
    Friend WithEvents txt_dip10_vk As System.Windows.Forms.TextBox
    Friend WithEvents vk_set10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents vk_set0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmd_set_vk As System.Windows.Forms.Button
    Friend WithEvents cmd_set_vk_log As System.Windows.Forms.Button
    Friend WithEvents cmd_set_vk_linear As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents rx92 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents MSCommPC As System.IO.Ports.SerialPort

    Friend WithEvents Alive As System.Windows.Forms.Panel

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TorquemeterPortnumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlashΜCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_Variablenanforderung As System.Windows.Forms.Timer

    Friend WithEvents Torque_alive As System.Windows.Forms.Panel


End Class
