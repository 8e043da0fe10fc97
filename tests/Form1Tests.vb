''' <summary>
''' These tests drive a real Form1 and check its choices against expectations computed straight from
''' Fal_LS.xml. That file is loaded separately by CzytajDane, without the program's schema, so
''' values are handled as text. Oczekiwany parses them with the invariant culture and compares
''' Zasilanie as a string. Komunikat wraps any action that may show a MessageBox: a timer closes the
''' box and reports whether one appeared. This is how the tests tell a successful selection from an
''' error path. Each test opens its own window with Otworz and disposes it with Using.
''' </summary>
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
        ' MessageBox.Show runs a modal message loop, so this Windows Forms timer still ticks while
        ' the box is open. Every 100 ms it closes any open form other than Form1.
        Using zegar As New Timer() With {.Interval = 100}
            AddHandler zegar.Tick, Sub()
                                       ' OpenForms is copied first because closing a form removes
                                       ' it from the live collection during the loop.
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
            ' The strict less-than keeps the first row in file order when two rows tie on the
            ' value.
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
            ' Right after loading, the window is expected to show the file's first row as the
            ' current one.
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
            ' No series is selected and 1-phase is not ticked, so Form1 falls back to iG5A and
            ' 3-phase.
            Assert.Equal(Oczekiwany("iG5A", 3, "Moc", 2D), okno.TextBox11.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(False, "4")>
    <InlineData(True, "3")>
    Public Sub Dobor_wedlug_pradu_przy_zasilaniu_1_i_3_fazowym(jednofazowe As Boolean, prad As String)
        Using okno = Otworz()
            okno.RadioButton2.Checked = True
            okno.check_1_fazowe.Checked = jednofazowe
            ' Both boxes are set to keep the form consistent, although Form1 reads only
            ' check_1_fazowe.
            okno.check_3_fazowe.Checked = Not jednofazowe
            okno.Text_Prad.Text = prad
            Assert.False(Komunikat(AddressOf okno.Button2.PerformClick))
            Assert.Equal(Oczekiwany("iG5A", If(jednofazowe, 1, 3), "Prd", CDec(prad)), okno.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Zmiana_serii_dobiera_falownik_tej_serii()
        Using okno = Otworz()
            ' Setting SelectedItem raises SelectedIndexChanged, which is also handled by
            ' Button2_Click. The expected power of 2 relies on the initial content of Text_Moc.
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
        ' Form1 parses with the current culture, so under pl-PL "1,6" becomes 1.6. The culture is
        ' restored in Finally so later tests are not affected.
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

    <Fact>
    Public Sub Osprzet_pokazuje_osprzet_dobranego_falownika_a_Powrot_wraca()
        Using okno = Otworz()
            'Drugi Dobór przy otwartym panelu osprzętu: panel ma pokazać osprzęt nowego falownika.
            For Each moc As String In {"2", "4"}
                okno.Text_Moc.Text = moc
                Assert.False(Komunikat(AddressOf okno.Button2.PerformClick))
                Dim wiersz As DataRow = Dane.Select("Model = '" & okno.TextBox11.Text & "'")(0)
                Dim kolumny() As String = {"Zabezpieczenie", "Filtr_wej_A", "Filtr_wej_B", "FOOTPRINT", "Stycznik", "Filtr_wyj", "Modul_ham", "Rezystor"}
                Dim nazwy() As Label = {okno.Label5, okno.Label6, okno.Label7, okno.Label8, okno.Label9, okno.Label10, okno.Label11, okno.Label12}
                Dim oczekiwane As New List(Of String)
                For i As Integer = 0 To kolumny.Length - 1
                    ' Null columns are skipped, matching Form1's skipping of empty symbol boxes.
                    ' Each entry pairs the symbol with the label of its column.
                    If Not IsDBNull(wiersz(kolumny(i))) Then oczekiwane.Add(wiersz(kolumny(i)) & " | " & nazwy(i).Text)
                Next
                If Not okno.Osprzet.Visible Then okno.Button3.PerformClick()
                Dim pokazane As New List(Of String)
                For i As Integer = 1 To 16
                    Dim symbol As String = okno.Osprzet.Controls("Osprzet_symbol_" & i).Text
                    Dim opis As String = okno.Osprzet.Controls("Osprzet_opis_" & i).Text
                    ' Slots past the expected count must be blank. For example, if the first model
                    ' has 6 parts and the second has 4, slots 5 to 16 are checked for leftovers.
                    If i > oczekiwane.Count Then Assert.Equal("", symbol & opis) Else pokazane.Add(symbol & " | " & opis)
                Next
                Assert.Equal(oczekiwane, pokazane)
                'Każda część osprzętu na liście raz.
                Assert.Equal(pokazane.Count, pokazane.Select(Function(p) p.Split("|"c)(0)).Distinct().Count())
                Assert.Equal("Seria: " & wiersz("Seria"), okno.Osprzet_seria.Text)
                Assert.True(okno.Osprzet.Visible And Not okno.GroupBox4.Visible)
            Next
            okno.Button5.PerformClick()
            Assert.True(okno.GroupBox4.Visible And Not okno.Osprzet.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Kontakt_pokazuje_panel_a_Powrot_go_chowa()
        Using okno = Otworz()
            okno.KontaktToolStripMenuItem.PerformClick()
            Assert.True(okno.Kontakt.Visible)
            okno.Button4.PerformClick()
            Assert.False(okno.Kontakt.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Wyjscie_zamyka_okno(zMenu As Boolean)
        Using okno = Otworz()
            If zMenu Then okno.ExitToolStripMenuItem.PerformClick() Else okno.Button1.PerformClick()
            ' Closing a modeless form that was shown disposes it, so the later Dispose from Using
            ' has nothing left to release.
            Assert.True(okno.IsDisposed)
        End Using
    End Sub

End Class
