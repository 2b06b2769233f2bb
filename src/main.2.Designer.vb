Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents نمودارمنابعصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents امکاناتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جستجووتعیینتکلیفچکToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دفترتلفنToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents قرعهکشیToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents یادآورامورToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents فعالسازیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ترازصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ترازمالیاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_up As System.Windows.Forms.Label
    Friend WithEvents آToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دریافتراهنماینرمافزارToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اصلاحهمهتراکنشهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اطلاعاتاصلیصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents معرفیبانکهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارسالایمیلبهاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزحسابصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزحساباعضاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ریزحسابواریزوبرداشتخاصToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ترازصندوقAlt7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ترازمالیاعضاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ماندهبانکAlt8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تنطیماتایمیلصندوقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents معرفیایمیلاعضاToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_noskhe_color As System.Windows.Forms.Label
    Friend WithEvents لیستکارمزدهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
