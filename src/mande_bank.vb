''' <summary>
''' The balance of each of the fund's bank accounts: the sum of the ledger rows on it, as
''' bank_transfer.load_mande_bank sums one account. The total is the fund's cash in its banks.
''' </summary>
Public Class mande_bank

    Private Sub mande_bank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Try
            Dim dt = daftar.jadval("SELECT * FROM tbl_bank_name ORDER BY id"), jam As Double = 0
            dt.Columns.Add("mande", GetType(Double))
            For Each satr As DataRow In dt.Rows
                satr("mande") = daftar.adad(daftar.jadval("SELECT Sum(mablagh) FROM tbl_variz_bardasht WHERE tbl_bank_name_id=@tbl_bank_name_id", satr("id")).Rows(0)(0).ToString)
                jam += satr("mande")
            Next
            DataGridView1.DataSource = dt
            daftar.onvan_ha(DataGridView1)
            lbl_jam.Text = FormatNumber(jam, 0)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
        End Try
    End Sub
End Class
