' Wires the main2 form's menus, toolbar buttons, picture boxes and timers to the program's other
' windows. Many handlers only show a window and often call Focus, so a window that is already open
' is brought forward. Values the reports read are handed over through My.Settings, which is
' written and saved before the report opens. Timer1 runs once at start to route between the
' activation window and load_base_data. Timer2 keeps the clock label current. Timer3 redisplays
' Panel1 after the resize handlers hide it.
Imports System.Data.SqlClient
Imports System.Data.Sql
Partial Public Class main2
    Inherits System.Windows.Forms.Form

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' The "HH:mm" format gives a 24-hour clock, so 2:05 pm shows as 14:05; the label
            ' changes only when the minute does, however often the timer ticks.
            lbl_time.Text = DateTime.Now.ToString("HH:mm")
            ' With a String compared to an Integer, Visual Basic converts the text to a number, so
            ' "1" enables the strip and text that is not numeric throws. The empty Catch below
            ' swallows that silently on every tick.
            If login.txt_user.Text = 1 Then
                ' Nothing in this handler disables ToolStrip3 again, so once enabled it stays
                ' enabled for the life of the form.
                ToolStrip3.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the same overdue-instalments report as the two menu items handled further down.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        rep_aghsat_moavagh.Show()
    End Sub
    ''' <summary>
    ''' As main's Timer1: one tick after start the activation window counts the trial days; an
    ''' activated program turns the activation item off, which load_base_data shows as the full edition.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes this a one-shot check, so the activation window or load_base_data
        ' runs once per start of the timer rather than on every interval.
        Timer1.Stop()
        Try
            ' Any stored value other than 1, including the default of a fresh settings file, takes
            ' the activation path.
            If My.Settings.user <> 1 Then
                activation.Show()
            Else
                فعالسازیToolStripMenuItem.Enabled = False
                ' load_base_data runs only on the activated branch, and any exception from it is
                ' swallowed by the empty Catch, so a failure leaves no message.
                load_base_data()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The Alt keys open nothing once the activation window has closed the tabs at the end of the trial.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        ' Skipping MyBase.OnKeyDown means no KeyDown handler of this form is raised while
        ' TabControl1 is disabled, not just the Alt shortcuts.
        If TabControl1.Enabled Then MyBase.OnKeyDown(e)
    End Sub
    Private Sub تالارگفتگوToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تالارگفتگوToolStripMenuItem.Click
        ' Process.Start with a web address relies on shell execution to hand it to the default
        ' browser; the same address is opened by the second forum menu item further down.
        Process.Start("http://www.vendor-blog.example/forum")
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Process.Start("http://www.vendor-blog.example/catgory/4/post/15")
    End Sub
    Private Sub لیستوامهایتسویهشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایتسویهشدهToolStripMenuItem.Click
        ' Show followed by Focus is the pattern used throughout: a second click on an already-open
        ' window brings it to the front instead of leaving it behind this form.
        rep_vam_tasvie.Show()
        rep_vam_tasvie.Focus()
    End Sub
    Private Sub چاپدفترچهاقساطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپدفترچهاقساطToolStripMenuItem.Click
        daftarche_aghsat.Show()
        daftarche_aghsat.Focus()
    End Sub
    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Position 0 hides the three money labels and any other position shows them; the choice is
        ' stored as 0 or 1 in nemayesh_etelaat and saved at once, so it survives a restart.
        If TrackBar1.Value = 0 Then
            lbl_sarmaye.Visible = False
            lbl_mande_vam.Visible = False
            lbl_mande.Visible = False
            ' Focus moves to TrackBar2 in both branches, so keyboard input leaves TrackBar1 after
            ' each scroll.
            TrackBar2.Focus()
            My.Settings.nemayesh_etelaat = 0
            My.Settings.Save()
        Else
            lbl_sarmaye.Visible = True
            lbl_mande_vam.Visible = True
            lbl_mande.Visible = True
            TrackBar2.Focus()
            My.Settings.nemayesh_etelaat = 1
            My.Settings.Save()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim dir2 As New OpenFileDialog
            With dir2
                .Title = "انتخاب تصویر پس زمینه"
                .Multiselect = False
                ' On cancel nothing is saved and the current background is kept.
                If .ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            End With
            ' The chosen path is saved before the image is loaded, so a file that then fails to
            ' load stays in the settings while the panel falls back to the built-in wallpaper in
            ' the Catch.
            My.Settings.background = dir2.FileName
            My.Settings.Save()
            ' Image.FromFile keeps the file open for as long as the image is in use, so the chosen
            ' file stays locked while it is the background.
            Panel1.BackgroundImage = Image.FromFile(My.Settings.background)
        Catch ex As Exception
            ' Any failure in the block, including one from the dialog itself, ends with the
            ' built-in wallpaper as the background.
            Panel1.BackgroundImage = My.Resources.Blue_Abstract_Wallpaper1
        End Try
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Form opacity runs from 0 to 1, so this test is true whenever the form is not at full
            ' opacity. Example: 0.8 becomes 0.84; at 1.0 the product 1.05 is held at 1.
            If Me.Opacity < 100 Then
                Me.Opacity = Me.Opacity * 1.05
            End If
            ' The timer stops after a single tick, so each Start gives one opacity step and one
            ' reveal of Panel1.
            Timer3.Stop()
            Panel1.Visible = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub main2_Resize_end(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resize also fires for maximize, restore and programmatic size changes that do not raise
        ' ResizeBegin or ResizeEnd. In every case Panel1 stays hidden until Timer3 next ticks.
        Panel1.Visible = False
        Timer3.Start()
    End Sub

    Private Sub لیستوامهایجاریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایجاریToolStripMenuItem.Click
        rep_vam_jari.Show()
        rep_vam_jari.Focus()
    End Sub
    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub main2_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        ' Hiding the panel for the whole drag avoids redrawing its background image at every
        ' intermediate size; ResizeEnd below starts Timer3 to bring it back.
        Panel1.Visible = False
    End Sub
    Private Sub main2_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        Timer3.Start()
    End Sub
    Private Sub لیستضامنینوامهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستضامنینوامهاToolStripMenuItem.Click
        rep_zamen.Show()
        rep_zamen.Focus()
    End Sub
    Private Sub وضعیتواریزیاعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وضعیتواریزیاعToolStripMenuItem.Click
        rep_variz_vaziyat.Show()
        rep_variz_vaziyat.Focus()
    End Sub
    Private Sub واریزبرداشتگروهیبامبلغپیشفرضToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        variz_bardasht_group2.Show()
        variz_bardasht_group2.Focus()
    End Sub
    Private Sub انتقالوجهبینحساباعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        aza_transfer.Show()
        aza_transfer.Focus()
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabControl2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        ' Clicking the background panel calls HidePanels, the same call BtnSandough makes before
        ' it shows PnlSarmayeh.
        HidePanels()
    End Sub
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' calc.exe is found through the normal executable search path; if it cannot be started,
        ' the exception is not caught here.
        Process.Start("calc.exe")
    End Sub
    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any state other than Normal, including Minimized, goes to Normal, so from Maximized the
        ' toggle restores and from Normal it maximizes.
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    Private Sub ریزحسابپولهایمتفرقهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابپولهایمتفرقهToolStripMenuItem.Click
        rep_pool_motofareghe.Show()
        rep_pool_motofareghe.Focus()
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Me.Close()
    End Sub
    Private Sub BtnMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The form is only hidden, not closed, so its controls and state remain in place if it is
        ' shown again from main.
        Me.Hide()
        main.Show()

    End Sub
    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked
    End Sub
    ''' <summary>
    ''' Handling MouseEnter as well as Click makes the panel open as soon as the pointer passes over
    ''' the button.
    ''' </summary>
    Private Sub BtnSandough_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSandough.Click, BtnSandough.MouseEnter
        HidePanels()
        Dim Pt As System.Drawing.Point
        ' PointToScreen of the empty point gives the button's top-left corner in screen
        ' coordinates.
        Pt = BtnSandough.PointToScreen(System.Drawing.Point.Empty)
        ' The panel is placed 320 px left of and 191 px above that corner. Example: a corner at
        ' (900, 600) gives the point (580, 409).
        Pt.X -= 320
        Pt.Y -= 191

        PnlSarmayeh.Location = Pt
        PnlSarmayeh.Visible = True


    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        moshtari.Show()

    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        eftetah.Show()
    End Sub

    Private Sub انفرادیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub گروهیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گروهیToolStripMenuItem.Click
        variz_bardasht_group.Show()

    End Sub
    Private Sub گروهیبامبلغپیشفرضToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گروهیبامبلغپیشفرضToolStripMenuItem.Click
        variz_bardasht_group2.Show()
        variz_bardasht_group2.Focus()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        vam_pardakht.Show()
        vam_pardakht.Focus()
    End Sub

    Private Sub بازپرداختعادیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازپرداختعادیToolStripMenuItem.Click
        baz_pardakht.Show()
        baz_pardakht.Focus()
    End Sub

    Private Sub بازپرداختبادفترچهاقساطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازپرداختبادفترچهاقساطToolStripMenuItem.Click
        Try
            ' An exception raised while daftarche_aghsat is created or shown is reported in a
            ' message box instead of escaping the click handler; the same wrapping is used for
            ' send_mail, banks, email_aza and mail_setup.
            daftarche_aghsat.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, PictureBox11.Click
        ' Reached from the toolbar button and from PictureBox11 alike; PictureBox10 likewise
        ' shares the reminder entry below.
        cheq.Show()
        cheq.Focus()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        cheq_pass.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        variz_bardasht_sandogh.Show()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        motofareghe.Show()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        sood.Show()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click, PictureBox10.Click
        reminder.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        contact.Show()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        ghore_keshi.Show()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        vam_nobat.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            send_mail.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        send_sms.Show()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        eslahe_kol.Show()
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        eslahiye.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        bank_transfer.Show()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        aza_transfer.Show()
        aza_transfer.Focus()
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        base_data.Show()
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        Try
            banks.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        mobile_sabt.Show()
    End Sub

    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        Try
            email_aza.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        sms_setting.Show()
    End Sub

    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton23.Click
        Try
            mail_setup.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton22.Click

        font_set.Show()
    End Sub

    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        constring.Show()
        constring.Focus()

    End Sub

    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click

        Try

            Dim fol_brows As New FolderBrowserDialog
            ' The dialog's result is ignored; only SelectedPath decides what is stored below.
            fol_brows.ShowDialog()
            ' Matches a path with either separator. On cancel SelectedPath is empty, so cancelling
            ' clears the saved automatic backup path.
            If fol_brows.SelectedPath Like "*[\/]*" Then
                My.Settings.masir = fol_brows.SelectedPath
                MessageBox.Show("مسیر فایل پشتیبان اتوماتیک ذخیره شد")
            Else
                My.Settings.masir = ""
                MessageBox.Show("مسیر فایل پشتیبان اتوماتیک حذف شد")
            End If

            ' Settings are saved on both branches. Any exception in the block is swallowed with no
            ' message, and masir then keeps its previous saved value.
            My.Settings.Save()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton24.Click
        ' Opened modally: this form waits here until variz_bardasht closes, unlike the other
        ' entries, which open with Show.
        variz_bardasht.ShowDialog()
        variz_bardasht.Focus()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click, Button35.MouseEnter
        Dim point As Point
        ' Like the other menu buttons below, this opens the menu 32 px below the button's top-left
        ' screen corner. Example: a corner at (100, 50) puts the menu at (100, 82). Button35 also
        ' opens it on hover.
        point = Button35.PointToScreen(Point.Empty)
        CntMenuSetting.Show(point.X, point.Y + 32)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim point As Point
        point = Button36.PointToScreen(Point.Empty)
        CntMenuOption.Show(point.X, point.Y + 32)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click, لیستاعضاToolStripMenuItem.Click
        ' The name and date shown on this form are copied into My.Settings and saved before the
        ' report opens. rep_list_hesab gets the same pair below, and the balance report also gets
        ' mande_hesab.
        My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
        My.Settings.now_date = lbl_date.Text
        My.Settings.Save()
        rep_list_aza.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click, چاپکارتعضویتToolStripMenuItem.Click
        rep_kart_ozviyat.Show()
    End Sub

    Private Sub چاپدفترچهحسابToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپدفترچهحسابToolStripMenuItem.Click, چاپدفترچهحسابToolStripMenuItem1.Click
        rep_daftarche_hesab.Show()
    End Sub

    Private Sub خلاصهدفترچهحسابToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خلاصهدفترچهحسابToolStripMenuItem1.Click, خلاصهدفترچهحسابToolStripMenuItem.Click
        rep_kholase_daftarche.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click, ریزحسابصندوقToolStripMenuItem.Click
        rep_sandogh_tarakonesh.Show()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click, ریزحساباعضاToolStripMenuItem1.Click
        rep_aza_tarakonesh.Show()
    End Sub

    Private Sub گزارشریزماندهحسابهاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشریزماندهحسابهاToolStripMenuItem1.Click, گزارشریزماندهحسابهاToolStripMenuItem.Click
        My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
        My.Settings.now_date = lbl_date.Text
        My.Settings.Save()
        rep_list_hesab.Show()
    End Sub

    Private Sub ریزحسابواریزوبرداشتخاصToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابواریزوبرداشتخاصToolStripMenuItem.Click, ریزحسابواریزوبرداشتخاصToolStripMenuItem1.Click
        ' These settings are made on the same rep_aza_tarakonesh object that
        ' ToolStripMenuItem10_Click shows without any setup, so that entry shows whatever state
        ' was last set here while the object lives.
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900098000"
        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True
        rep_aza_tarakonesh.Button6.Enabled = True
        rep_aza_tarakonesh.Text = "ریز حساب واریز و برداشت های خاص"
        ' The fixed account number is joined directly to the caption with no separator, and the
        ' result is saved as name_header.
        My.Settings.name_header = "19900098000" & "حساب واریز و برداشت های خاص"
        My.Settings.Save()
        ' The window is shown before Button2.PerformClick. PerformClick only acts on a button that
        ' can be selected, which needs it to be visible and enabled on a shown form, so reversing
        ' these two lines would make the click do nothing on a new window.
        rep_aza_tarakonesh.Show()
        rep_aza_tarakonesh.Button2.PerformClick()

    End Sub

    Private Sub ماندهحسابهایبانکیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ماندهحسابهایبانکیToolStripMenuItem.Click, ماندهبانکAlt8ToolStripMenuItem.Click
        mande_bank.Show()
    End Sub

    Private Sub لیستکارمزدهاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستکارمزدهاToolStripMenuItem1.Click, لیستکارمزدهاToolStripMenuItem.Click
        rep_karmozd.Show()
    End Sub

    Private Sub وضعیتواریزیاعضاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وضعیتواریزیاعضاToolStripMenuItem.Click
        rep_variz_vaziyat.Show()
        rep_variz_vaziyat.Focus()
    End Sub

    Private Sub ریزخسلبپئلعلینافرقعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزخسلبپئلعلینافرقعToolStripMenuItem.Click
        rep_pool_motofareghe.Show()
        rep_pool_motofareghe.Focus()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click, ترازصندوقAlt7ToolStripMenuItem.Click
        Try
            My.Settings.now_date = lbl_date.Text
            My.Settings.name_gharzolhasane = lbl_name_gharzolhasane.Text
            ' Both the ASCII comma and the Arabic comma are removed so the balance is stored as
            ' bare digits. Example: "1,250,000" becomes "1250000".
            My.Settings.mande_hesab = Replace(Replace(lbl_mande.Text, ",", ""), "،", "")
            My.Settings.Save()
            ' A failure anywhere in this block is shown in a message box, and the report then does not open.
            rep_taraz_standard.Show()
            rep_taraz_standard.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click, ترازمالیاعضاToolStripMenuItem1.Click
        rep_taraz_aza.Show()
    End Sub

    Private Sub ترازمالیهمهاعضاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترازمالیهمهاعضاToolStripMenuItem1.Click, ترازمالیهمهاعضاToolStripMenuItem.Click
        rep_taraz_all.Show()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click, لیستوامهایپرداختیToolStripMenuItem1.Click
        rep_all_vam.Show()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click, لیستوامهایاعضاToolStripMenuItem.Click
        rep_vam.Show()
    End Sub

    Private Sub لیستاقساطمعوقToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستاقساطمعوقToolStripMenuItem1.Click, لیستاقساطمعوقToolStripMenuItem.Click
        rep_aghsat_moavagh.Show()
    End Sub

    Private Sub لیستافرادوامنگرفتهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستافرادوامنگرفتهToolStripMenuItem.Click, وامنگرفتهToolStripMenuItem.Click
        rep_null_vam.Show()
    End Sub

    Private Sub لیستوامهایتسویهشدهToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایتسویهشدهToolStripMenuItem1.Click
        rep_vam_tasvie.Show()
        rep_vam_tasvie.Focus()
    End Sub

    Private Sub لیستوامهایجاریپToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستوامهایجاریپToolStripMenuItem.Click
        rep_vam_jari.Show()
        rep_vam_jari.Focus()
    End Sub

    Private Sub چاپدفترچهاقساطToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپدفترچهاقساطToolStripMenuItem1.Click
        daftarche_aghsat.Show()
        daftarche_aghsat.Focus()
    End Sub

    Private Sub لیستضامنینوامهاToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستضامنینوامهاToolStripMenuItem1.Click
        rep_zamen.Show()
        rep_zamen.Focus()
    End Sub

    Private Sub ریزحسابچکToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ریزحسابچکToolStripMenuItem.Click, ریزحسابچکهایموثردرحسابصندوقToolStripMenuItem.Click
        ' Same setup as the special deposits and withdrawals account, for a different fixed
        ' account number. Button6 and the window title are set here as well.
        rep_aza_tarakonesh.LBL_HESAB_NO.Text = "19900099000"
        ' Unlike the entry above, name_header is only changed in memory here; no My.Settings.Save
        ' call follows in this handler.
        My.Settings.name_header = "19900099000" & "ریز حساب چک های پاس شده"
        rep_aza_tarakonesh.Button1.Visible = False
        rep_aza_tarakonesh.Button2.Enabled = True
        rep_aza_tarakonesh.Button3.Enabled = True
        rep_aza_tarakonesh.Button4.Enabled = True
        rep_aza_tarakonesh.Button5.Enabled = True
        rep_aza_tarakonesh.Button6.Enabled = True
        rep_aza_tarakonesh.Text = "ریز حساب چک های پاس شده"
        rep_aza_tarakonesh.Show()
        ' As above, PerformClick comes after Show so that Button2 is on a visible form when it is
        ' clicked.
        rep_aza_tarakonesh.Button2.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click, لیستچکهایصندوقToolStripMenuItem1.Click
        rep_list_cheq.Show()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click, لیستچکToolStripMenuItem.Click
        rep_cheq.Show()
    End Sub

    Private Sub ToolStripButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton26.Click, نمودارمنابعصندوقToolStripMenuItem.Click
        rep_chart.Show()
    End Sub

    Private Sub ToolStripButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton25.Click, نتایجقرعهکشیToolStripMenuItem.Click
        rep_ghore.Show()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim point As Point
        point = Button37.PointToScreen(Point.Empty)
        CntMenuUsers.Show(point.X, point.Y + 32)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim point As Point
        point = Button38.PointToScreen(Point.Empty)
        CntMenuBackup.Show(point.X, point.Y + 32)
    End Sub
    Private Sub ایجادپشتیبانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ایجادپشتیبانToolStripMenuItem.Click, ایجادنسخهپشتیبانToolStripMenuItem.Click
        Try
            Dim appf2 As String
            appf2 = My.Application.Info.DirectoryPath
            ' The helper's path is the application directory with "\backup_restore.exe" appended,
            ' and it is started with no arguments.
            Process.Start(appf2 + "\backup_restore.exe")
        Catch ex As Exception
            MessageBox.Show("نرم افزار قادر به بازکردن فایل نمی باشد", "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If the helper cannot be started, the error is shown and this window stays open.
        End Try
    End Sub
    Private Sub بازیابیفایلپشتیبانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازیابیفایلپشتیبانToolStripMenuItem.Click, بازسازیاطلاعاتToolStripMenuItem.Click
        Try
            Dim appf2 As String
            appf2 = My.Application.Info.DirectoryPath
            ' Restore launches the same helper, also with no arguments, so nothing passed from
            ' here tells it whether a backup or a restore was chosen.
            Process.Start(appf2 + "\backup_restore.exe")
        Catch ex As Exception
            MessageBox.Show("نرم افزار قادر به بازکردن فایل نمی باشد", "خطای سیستمی", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub دربارهToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهToolStripMenuItem1.Click, دربارهToolStripMenuItem.Click
        about.Show()
    End Sub

    Private Sub دریافتراهنماینرمافزارToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دریافتراهنماینرمافزارToolStripMenuItem1.Click, دریافتراهنماینرمافزارToolStripMenuItem.Click
        ' A new Process with only FileName set to the address is started; as with Process.Start
        ' elsewhere, opening it relies on the shell passing the address to the default browser.
        Dim r As New Process
        r.StartInfo.FileName = "http://downloads.example/help"
        r.Start()
    End Sub

    Private Sub تالارگفتگوToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تالارگفتگوToolStripMenuItem1.Click
        Process.Start("http://www.vendor-blog.example/forum")
    End Sub

    Private Sub پشتیبانیآنلاینToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پشتیبانیآنلاینToolStripMenuItem1.Click, پشتیبانیآنلاینToolStripMenuItem.Click
        Dim r As New Process
        r.StartInfo.FileName = "http://vendor-site.example/پشتبانی"
        r.Start()

    End Sub

    Private Sub حالتقدیمیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حالتقدیمیToolStripMenuItem.Click, ToolStripMenuItem2.Click
        ' Same switch as BtnMax_Click: this form is hidden rather than closed and main is shown in
        ' its place.
        Me.Hide()
        main.Show()
    End Sub
End Class
