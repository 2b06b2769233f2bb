Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents انتقالوجهبینحسابهایبانکیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستوامهایپرداختیToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستوامهایاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشریزماندهحسابهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents صندوقپولهایمتفرقهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents پشتیبانیآنلاینToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بازپرداختاقساطبادفترچهقسطToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستاقساطمعوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents واریزوبرداشتهایخاصToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تسهیمسودبینحسابهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستچکToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستچکهایصندوقToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپکارتعضویتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپدفترچهحسابToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents خلاصهدفترچهحسابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نوبتدهیپرداختوامToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تنظیماتفونتگزارشهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents پنلارسالپیامکوتاهsmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تنظیماتپنلپیامکوتاهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ثبتشمارهتلفنهمراهاعضاجهتارسالپیامکToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ترازمالیهمهاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents وامنگرفتهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents تالارگفتگوToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_mande_vam As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As gharzolhasane.DataSet1
    Friend WithEvents ViewpardakhtvamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents View_pardakht_vamTableAdapter As gharzolhasane.DataSet1TableAdapters.view_pardakht_vamTableAdapter
    Friend WithEvents MablaghDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoevarizDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_sarmaye As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
