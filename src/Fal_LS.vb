'Zbiór danych falowników: tabela FALOWNIKI, czytana z pliku Fal_LS.xml w folderze programu.
Partial Public Class Fal_LS
    Inherits System.Data.DataSet

    ''' <summary>
    ''' The constructor builds the FALOWNIKI schema in code. Identifiers and accessory symbols are
    ''' String columns, Moc, Prd and their _ZM variants are Decimal, and Zasilanie and the three
    ''' dimensions are Integer. These typed columns are what let Form1 sort by power or current and
    ''' compare them with numbers.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "Fal_LS"
        Dim tabela As DataTable = Me.Tables.Add("FALOWNIKI")
        For Each kolumna As String In New String() {"ID", "Producent", "Seria", "Model"}
            tabela.Columns.Add(kolumna, GetType(String))
        Next
        For Each kolumna As String In New String() {"Moc", "Prd", "Moc_ZM", "Prd_ZM"}
            tabela.Columns.Add(kolumna, GetType(Decimal))
        Next
        tabela.Columns.Add("IP", GetType(String))
        tabela.Columns.Add("Zasilanie", GetType(Integer))
        For Each kolumna As String In New String() {"Zabezpieczenie", "Filtr_wej_A", "Filtr_wej_B", "FOOTPRINT", "Stycznik", "Filtr_wyj", "Modul_ham", "Rezystor"}
            tabela.Columns.Add(kolumna, GetType(String))
        Next
        For Each kolumna As String In New String() {"Szerokosc", "Wysokosc", "Glebokosc"}
            tabela.Columns.Add(kolumna, GetType(Integer))
        Next
    End Sub

    Public ReadOnly Property FALOWNIKI As DataTable
        Get
            Return Me.Tables("FALOWNIKI")
        End Get
    End Property
End Class

Namespace Fal_LSTableAdapters

    Partial Public Class FALOWNIKITableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' True by default, so Fill replaces the rows instead of appending the file's rows a second
        ''' time.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' The return value is the growth in row count. For example, 0 rows after clearing and
            ' 30 after reading returns 30.
            Dim przed As Integer = dataTable.Rows.Count
            ' The file is read into the whole DataSet from the application base folder.
            ' IgnoreSchema keeps the columns built in the constructor, and elements that match no
            ' existing table or column are discarded.
            dataTable.DataSet.ReadXml(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fal_LS.xml"), XmlReadMode.IgnoreSchema)
            Return dataTable.Rows.Count - przed
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property FALOWNIKITableAdapter As FALOWNIKITableAdapter

        Public Property UpdateOrder As UpdateOrderOption

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
