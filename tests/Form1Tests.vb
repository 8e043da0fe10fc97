Public Class Form1Tests

    'Wiersze Fal_LS.xml czytane wprost z pliku, bez kodu programu.
    Private Shared ReadOnly Dane As DataTable = CzytajDane()

    Private Shared Function CzytajDane() As DataTable
        Dim zbior As New DataSet()
        zbior.ReadXml(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fal_LS.xml"))
        Return zbior.Tables("FALOWNIKI")
    End Function

    <Fact>
    Public Sub Okno_pokazuje_wiersz_z_pliku_i_wersje()
        Using okno As New TeldeRia.Form1()
            okno.Show()
            Assert.Equal(Dane.Rows(0)("Model"), okno.TextBox11.Text)
            Assert.Equal(Dane.Rows(0)("Seria"), okno.Label19.Text)
            Assert.Equal("Program do doboru falowników LS", okno.Header_Top.Text)
            Assert.Contains(GetType(TeldeRia.Form1).Assembly.GetName().Version.ToString(3), okno.Version.Text)
        End Using
    End Sub

End Class
