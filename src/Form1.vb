Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pod Mono ukryte siatki od razu dopisują do listy pusty nowy wiersz i czynią go bieżącym, a DataGridView1,
        'za niska na choćby jeden wiersz, wyrzuca wyjątek przy zmianie bieżącego wiersza. Program danych nie dopisuje.
        Me.FALOWNIKIBindingSource.AllowNew = False
        Me.DataGridView1.DataSource = Nothing
        'TODO: Ten wiersz kodu wczytuje dane do tabeli 'Fal_LS.FALOWNIKI'. Możesz go przenieść lub usunąć.
        Me.FALOWNIKITableAdapter.Fill(Me.Fal_LS.FALOWNIKI)
        Header_Top.Text = Me.Text
        Version.Text = "v" & Me.ProductVersion
    End Sub

    'Dobór: najmniejszy falownik wybranej serii i zasilania o mocy (lub prądzie) nie mniejszej niż silnika;
    'otwarty panel osprzętu pokazuje wtedy osprzęt nowego falownika.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, cmbFalSeria.SelectedIndexChanged
        Dim kolumna As String = If(RadioButton2.Checked, "Prd", "Moc")
        Dim wartosc As Decimal
        If Not Decimal.TryParse(If(RadioButton2.Checked, Text_Prad, Text_Moc).Text, wartosc) Then
            MessageBox.Show("Podaj " & If(RadioButton2.Checked, "prąd silnika w A", "moc silnika w kW") & " jako liczbę.", Me.Text)
            Return
        End If
        Dim seria As String = If(cmbFalSeria.SelectedIndex < 0, "iG5A", cmbFalSeria.Text)
        Dim zasilanie As Integer = If(check_1_fazowe.Checked, 1, 3)
        For Each wiersz As DataRow In Fal_LS.FALOWNIKI.Select("", kolumna)
            If wiersz("Seria") = seria AndAlso wiersz("Zasilanie") = zasilanie AndAlso wiersz(kolumna) >= wartosc Then
                FALOWNIKIBindingSource.Position = FALOWNIKIBindingSource.Find("ID", wiersz("ID"))
                If Osprzet.Visible Then Button3_Click(sender, e)
                Return
            End If
        Next
        MessageBox.Show("Brak falownika serii " & seria & " z zasilaniem " & zasilanie & "-fazowym dla takiego silnika.", Me.Text)
    End Sub

    'Osprzęt: w miejscu GroupBox4 kolejne niepuste pozycje osprzętu z GroupBox3, nazwane jak tam; reszta miejsc pusta.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim nazwy() As Label = {Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12}
        Dim symbole() As TextBox = {TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
        Dim n As Integer = 0
        For i As Integer = 0 To symbole.Length - 1
            If symbole(i).Text <> "" Then
                n += 1
                Osprzet.Controls("Osprzet_symbol_" & n).Text = symbole(i).Text
                Osprzet.Controls("Osprzet_opis_" & n).Text = nazwy(i).Text
            End If
        Next
        For i As Integer = n + 1 To 16
            Osprzet.Controls("Osprzet_symbol_" & i).Text = ""
            Osprzet.Controls("Osprzet_opis_" & i).Text = ""
        Next
        Osprzet_seria.Text = "Seria: " & Label19.Text
        GroupBox4.Visible = False
        Osprzet.Visible = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Osprzet.Visible = False
        GroupBox4.Visible = True
    End Sub

    Private Sub KontaktToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KontaktToolStripMenuItem.Click
        Kontakt.BringToFront()
        Kontakt.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Kontakt.Visible = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://" & LinkLabel1.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
