''' <summary>
''' The entries of group 1: up to six programs, files or web links, started in this order by the
''' group's start button and tray item. Each box keeps its entry in its own setting,
''' Kategorie1Programm1 to 6, saved at each change.
''' </summary>
Public Class Kategorie1

    Private Sub Kategorie1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Kategorie1Programm1
        TextBox3.Text = My.Settings.Kategorie1Programm2
        TextBox5.Text = My.Settings.Kategorie1Programm3
        TextBox7.Text = My.Settings.Kategorie1Programm4
        TextBox9.Text = My.Settings.Kategorie1Programm5
        TextBox11.Text = My.Settings.Kategorie1Programm6
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        My.Settings.Kategorie1Programm1 = TextBox1.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        My.Settings.Kategorie1Programm2 = TextBox3.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        My.Settings.Kategorie1Programm3 = TextBox5.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        My.Settings.Kategorie1Programm4 = TextBox7.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        My.Settings.Kategorie1Programm5 = TextBox9.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        My.Settings.Kategorie1Programm6 = TextBox11.Text
        My.Settings.Save()
    End Sub
End Class
