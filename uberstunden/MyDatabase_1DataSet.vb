'Typisiertes DataSet der Datenbank MyDatabase.sdf mit der Tabelle überstunden
Public Class _MyDatabase_1DataSet
    Inherits DataSet

    ''' <summary>
    ''' One table instance is created with the DataSet, added to Tables in the constructor and
    ''' handed out by the property below.
    ''' </summary>
    Private ReadOnly _überstunden As New überstundenDataTable

    Public Sub New()
        Me.DataSetName = "_MyDatabase_1DataSet"
        Me.Tables.Add(_überstunden)
    End Sub

    Public ReadOnly Property überstunden() As überstundenDataTable
        Get
            Return _überstunden
        End Get
    End Property

    'Die Spalten so, wie der TableAdapter sie zuordnet; lfNr zählt die Datenbank hoch
    Public Class überstundenDataTable
        Inherits DataTable

        Public Sub New()
            Me.TableName = "überstunden"
            With Me.Columns
                .Add("Kw", GetType(String))
                .Add("Monat", GetType(String))
                .Add("Datum", GetType(Date))
                .Add("Wochentag", GetType(String))
                .Add("Überstunden", GetType(String))
                .Add("Notizen", GetType(String))
                ' lfNr starts at seed -1 with step -1, so rows added before saving get the
                ' temporary keys -1, -2, -3 and so on until the database sets the real number.
                Dim lfNr As DataColumn = .Add("lfNr", GetType(Integer))
                lfNr.AutoIncrement = True
                lfNr.AutoIncrementSeed = -1
                lfNr.AutoIncrementStep = -1
                ' As primary key, lfNr must be unique and non-null in every row of the table.
                Me.PrimaryKey = New DataColumn() {lfNr}
                .Add("Arbeitzeit", GetType(String))
                .Add("Zahl1", GetType(Long))
                .Add("Zahl3", GetType(Long))
                .Add("Zahl4", GetType(String))
                .Add("Zahl2", GetType(String))
            End With
        End Sub
    End Class
End Class

Namespace _MyDatabase_1DataSetTableAdapters

    'Speichert alle Änderungen des DataSets über den TableAdapter in die Datenbank
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property überstundenTableAdapter As überstundenTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As _MyDatabase_1DataSet) As Integer
            Dim tabelle As DataTable = dataSet.überstunden
            ' The empty filter and sort with a row state select rows by RowState only. Deleted
            ' rows are found this way even though a normal view no longer shows them.
            Dim neu As DataRow() = tabelle.Select("", "", DataViewRowState.Added)
            Dim geändert As DataRow() = tabelle.Select("", "", DataViewRowState.ModifiedCurrent)
            Dim gelöscht As DataRow() = tabelle.Select("", "", DataViewRowState.Deleted)
            ' The result is the sum of the rows reported by the three Update calls.
            UpdateAll = 0
            ' UpdateInsertDelete sends changed rows before new ones, and any other value sends new
            ' rows first. Deletions always go last.
            If UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                UpdateAll += überstundenTableAdapter.Update(geändert)
                UpdateAll += überstundenTableAdapter.Update(neu)
            Else
                UpdateAll += überstundenTableAdapter.Update(neu)
                UpdateAll += überstundenTableAdapter.Update(geändert)
            End If
            UpdateAll += überstundenTableAdapter.Update(gelöscht)
        End Function
    End Class
End Namespace
