Public Class Form1Tests

    'Wiersze Fal_LS.xml czytane wprost z pliku, bez kodu programu.
    Private Shared ReadOnly Dane As DataTable = CzytajDane()

    Private Shared Function CzytajDane() As DataTable
        Dim zbior As New DataSet()
        zbior.ReadXml(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fal_LS.xml"))
        Return zbior.Tables("FALOWNIKI")
    End Function

    Private Shared Function Otworz() As TeldeRia.Form1
        Dim okno As New TeldeRia.Form1()
        okno.Show()
        Return okno
    End Function

    'Wykonuje akcję; okno komunikatu, które się w niej otworzy, zamyka zegar. Zwraca, czy się otworzyło.
    Private Shared Function Komunikat(akcja As Action) As Boolean
        Dim byl As Boolean = False
        Using zegar As New Timer() With {.Interval = 100}
            AddHandler zegar.Tick, Sub()
                                       For Each forma As Form In New ArrayList(Application.OpenForms)
                                           If TypeOf forma IsNot TeldeRia.Form1 Then
                                               byl = True
                                               forma.Close()
                                           End If
                                       Next
                                   End Sub
            zegar.Start()
            akcja()
        End Using
        Return byl
    End Function

    'Najmniejszy falownik serii i zasilania w Fal_LS.xml, którego kolumna (Moc albo Prd) sięga wartości.
    Private Shared Function Oczekiwany(seria As String, zasilanie As Integer, kolumna As String, wartosc As Decimal) As String
        Dim najlepszy As DataRow = Nothing
        For Each wiersz As DataRow In Dane.Rows
            Dim v As Decimal = Decimal.Parse(wiersz(kolumna), Globalization.CultureInfo.InvariantCulture)
            If wiersz("Seria") = seria AndAlso wiersz("Zasilanie") = CStr(zasilanie) AndAlso v >= wartosc AndAlso
               (najlepszy Is Nothing OrElse v < Decimal.Parse(najlepszy(kolumna), Globalization.CultureInfo.InvariantCulture)) Then
                najlepszy = wiersz
            End If
        Next
        Return najlepszy("Model")
    End Function

    <Fact>
    Public Sub Okno_pokazuje_wiersz_z_pliku_i_wersje()
        Using okno = Otworz()
            Assert.Equal(Dane.Rows(0)("Model"), okno.TextBox11.Text)
            Assert.Equal(Dane.Rows(0)("Seria"), okno.Label19.Text)
            Assert.Equal("Program do doboru falowników LS", okno.Header_Top.Text)
            Assert.Contains(GetType(TeldeRia.Form1).Assembly.GetName().Version.ToString(3), okno.Version.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Dobor_wedlug_mocy_pokazuje_najmniejszy_wystarczajacy_falownik()
        Using okno = Otworz()
            okno.Text_Moc.Text = "2"
            Assert.False(Komunikat(AddressOf okno.Button2.PerformClick))
            Assert.Equal(Oczekiwany("iG5A", 3, "Moc", 2D), okno.TextBox11.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, False, "4")>
    <InlineData(False, True, "1")>
    <InlineData(True, True, "3")>
    Public Sub Dobor_wedlug_pradu_i_zasilania(wedlugPradu As Boolean, jednofazowe As Boolean, wartosc As String)
        Using okno = Otworz()
            okno.RadioButton2.Checked = wedlugPradu
            okno.RadioButton1.Checked = Not wedlugPradu
            okno.check_1_fazowe.Checked = jednofazowe
            okno.check_3_fazowe.Checked = Not jednofazowe
            okno.Text_Prad.Text = wartosc
            okno.Text_Moc.Text = wartosc
            Assert.False(Komunikat(AddressOf okno.Button2.PerformClick))
            Assert.Equal(Oczekiwany("iG5A", If(jednofazowe, 1, 3), If(wedlugPradu, "Prd", "Moc"), CDec(wartosc)), okno.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Zmiana_serii_dobiera_falownik_tej_serii()
        Using okno = Otworz()
            Assert.False(Komunikat(Sub() okno.cmbFalSeria.SelectedItem = "S100"))
            Assert.Equal(Oczekiwany("S100", 3, "Moc", 2D), okno.TextBox11.Text)
            Assert.Equal("S100", okno.Label19.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("abc")>
    <InlineData("100")>
    Public Sub Zla_wartosc_lub_za_duzy_silnik_daje_komunikat_i_zostawia_falownik(wartosc As String)
        Using okno = Otworz()
            Dim przed As String = okno.TextBox11.Text
            okno.Text_Moc.Text = wartosc
            Assert.True(Komunikat(AddressOf okno.Button2.PerformClick))
            Assert.Equal(przed, okno.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Przecinek_dziesietny_w_kulturze_polskiej()
        Dim kultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pl-PL")
        Try
            Using okno = Otworz()
                okno.Text_Moc.Text = "1,6"
                Assert.False(Komunikat(AddressOf okno.Button2.PerformClick))
                Assert.Equal(Oczekiwany("iG5A", 3, "Moc", 1.6D), okno.TextBox11.Text)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

End Class
