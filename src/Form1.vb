Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pod Mono ukryte siatki od razu dodają do listy pusty nowy wiersz i czynią go bieżącym; program danych nie dopisuje.
        Me.FALOWNIKIBindingSource.AllowNew = False
        'TODO: Ten wiersz kodu wczytuje dane do tabeli 'Fal_LS.FALOWNIKI'. Możesz go przenieść lub usunąć.
        Me.FALOWNIKITableAdapter.Fill(Me.Fal_LS.FALOWNIKI)
        Header_Top.Text = Me.Text
        Version.Text = "v" & Me.ProductVersion
    End Sub

End Class
