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

    'Dobór: najmniejszy falownik wybranej serii i zasilania o mocy (lub prądzie) nie mniejszej niż silnika.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, cmbFalSeria.SelectedIndexChanged
        Dim kolumna As String = If(RadioButton2.Checked, "Prd", "Moc")
        Dim wartosc As Decimal
        If Not Decimal.TryParse(If(RadioButton2.Checked, Text_Prad, Text_Moc).Text, wartosc) Then
            MessageBox.Show("Podaj " & If(RadioButton2.Checked, "prąd silnika w A", "moc silnika w kW") & " jako liczbę.", Me.Text)
            Return
        End If
        Dim seria As String = If(cmbFalSeria.SelectedIndex < 0, "iG5A", cmbFalSeria.Text)
        Dim zasilanie As Integer = If(check_1_fazowe.Checked, 1, 3)
        For Each wiersz As DataRow In Fal_LS.FALOWNIKI.Select("Zasilanie = " & zasilanie, kolumna)
            If wiersz("Seria") = seria AndAlso wiersz(kolumna) >= wartosc Then
                FALOWNIKIBindingSource.Position = FALOWNIKIBindingSource.Find("ID", wiersz("ID"))
                Return
            End If
        Next
        MessageBox.Show("Brak falownika serii " & seria & " z zasilaniem " & zasilanie & "-fazowym dla takiego silnika.", Me.Text)
    End Sub

End Class
