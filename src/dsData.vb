''' <summary>
''' The typed data set of the warehouse database: its five tables, each keyed by its first column,
''' and the relation of a material to its pallets.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Partial Public Class dsData
    Inherits DataSet

    ''' <summary>
    ''' Every table is built and added before the relation, because Relations.Add reads tblMaterial
    ''' and tblPalety through the properties below, which look them up by name in Tables.
    ''' </summary>
    Public Sub New()
        ' Each lookup table has two columns: an integer key and the text Popis that a grid can
        ' show in place of the key.
        PridejTabulku(New tblMerneJednotkyDataTable, "tblMerneJednotky", "ID_Merna_Jed", GetType(Integer), "Popis", GetType(String))
        PridejTabulku(New tblTypyPaletDataTable, "tblTypyPalet", "ID_Typ_Palety", GetType(Integer), "Popis", GetType(String))
        PridejTabulku(New tblStavyPaletDataTable, "tblStavyPalet", "ID_Stav_Pa", GetType(Integer), "Popis", GetType(String))
        PridejTabulku(New tblMaterialDataTable, "tblMaterial", "ID_Materialu", GetType(Integer), "Nazev_Mat", GetType(String),
            "ID_Merna_Jed", GetType(Integer), "Mnoz_Poj", GetType(Integer), "Mnoz_Do_Pal", GetType(Integer),
            "Datum", GetType(Date), "Koment", GetType(String))
        ' A pallet names its type, state and material by their keys; of these only ID_Materialu
        ' gets a DataRelation below, and none of them gets a constraint.
        PridejTabulku(New tblPaletyDataTable, "tblPalety", "ID_Palety", GetType(Integer), "ID_Typ_Palety", GetType(Integer),
            "ID_Stav_Pa", GetType(Integer), "Adr_Ulo", GetType(String), "ID_Materialu", GetType(Integer),
            "Mnoz_Pa", GetType(Integer), "Koment", GetType(String))
        ' A relation only, with no constraint: pallets and materials are filled and written apart.
        Relations.Add(New DataRelation("FK_tblPalety_To_tblMaterial", tblMaterial.ID_MaterialuColumn, tblPalety.Columns("ID_Materialu"), False))
    End Sub

    ''' <param name="sloupce">Pairs of a column's name and its type; the first column is the key.</param>
    Private Sub PridejTabulku(tabulka As DataTable, nazev As String, ParamArray sloupce() As Object)
        ' The name must equal both the lookup in the matching property and the adapter's Tabulka,
        ' which is its class name without "TableAdapter"; UpdateAll finds a table by that name.
        tabulka.TableName = nazev
        ' The list is walked two at a time: sloupce(i) is a column's name and sloupce(i + 1) its
        ' type, so tblMaterial's 14 arguments give 7 columns.
        For i = 0 To sloupce.Length - 1 Step 2
            tabulka.Columns.Add(sloupce(i), sloupce(i + 1))
        Next
        ' With this key Rows.Find(id) works, adding a row whose key is already present throws, and
        ' Fill into a table that already holds rows refreshes the row of the same key instead of
        ' adding it again.
        tabulka.PrimaryKey = {tabulka.Columns(0)}
        Tables.Add(tabulka)
    End Sub

    ''' <summary>
    ''' Tables returns a plain DataTable; the conversion to the nested class holds because the
    ''' constructor added an instance of that class under this name.
    ''' </summary>
    Public ReadOnly Property tblMerneJednotky As tblMerneJednotkyDataTable
        Get
            Return Tables("tblMerneJednotky")
        End Get
    End Property

    Public ReadOnly Property tblTypyPalet As tblTypyPaletDataTable
        Get
            Return Tables("tblTypyPalet")
        End Get
    End Property

    Public ReadOnly Property tblStavyPalet As tblStavyPaletDataTable
        Get
            Return Tables("tblStavyPalet")
        End Get
    End Property

    Public ReadOnly Property tblMaterial As tblMaterialDataTable
        Get
            Return Tables("tblMaterial")
        End Get
    End Property

    Public ReadOnly Property tblPalety As tblPaletyDataTable
        Get
            Return Tables("tblPalety")
        End Get
    End Property

    Public Class tblMerneJednotkyDataTable
        Inherits DataTable
    End Class

    Public Class tblTypyPaletDataTable
        Inherits DataTable
    End Class

    Public Class tblStavyPaletDataTable
        Inherits DataTable
    End Class

    Public Class tblMaterialDataTable
        Inherits DataTable

        ''' <summary>
        ''' The material key is the parent column of the relation to the pallets.
        ''' </summary>
        Public ReadOnly Property ID_MaterialuColumn As DataColumn
            Get
                Return Columns("ID_Materialu")
            End Get
        End Property
    End Class

    Public Class tblPaletyDataTable
        Inherits DataTable

        ''' <summary>
        ''' frmPalety sets this column's DefaultValue before each new row, so the row starts with
        ''' the next free number.
        ''' </summary>
        Public ReadOnly Property ID_PaletyColumn As DataColumn
            Get
                Return Columns("ID_Palety")
            End Get
        End Property
    End Class
End Class

Namespace dsDataTableAdapters

    ''' <summary>
    ''' Reads and writes one table of dsData, the one named as the adapter without "TableAdapter";
    ''' the command builder makes the commands that write added, changed and deleted rows.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' False unless set: Fill then merges the database's rows into those already held, matched
        ''' by the first column, and rows gone from the database stay in the table.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' For example tblPaletyTableAdapter gives "tblPalety", the name of both the database table
        ''' that the SELECT reads and the dsData table that UpdateAll passes to Update.
        ''' </summary>
        Friend ReadOnly Property Tabulka As String
            Get
                Return Me.GetType().Name.Replace("TableAdapter", "")
            End Get
        End Property

        ''' <summary>
        ''' A new adapter is made on each call, so Fill and Update share no state. Creating the
        ''' command builder with da attaches it to that adapter, which is how Update gets its
        ''' INSERT, UPDATE and DELETE commands although cb is not used again.
        ''' </summary>
        Private Function Adapter() As MySqlDataAdapter
            Dim da As New MySqlDataAdapter("SELECT * FROM " & Tabulka, PripojovaciRetezec())
            Dim cb As New MySqlCommandBuilder(da)
            Return da
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter().Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            ' Each row is written according to its RowState and then accepted, so a second Update
            ' of the same table writes nothing; the count is the rows added, changed and deleted.
            Return Adapter().Update(dataTable)
        End Function
    End Class

    Public Class tblMerneJednotkyTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class tblTypyPaletTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class tblStavyPaletTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class tblMaterialTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class tblPaletyTableAdapter
        Inherits TableAdapterBase
    End Class

    <System.ComponentModel.DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property tblMerneJednotkyTableAdapter As tblMerneJednotkyTableAdapter
        Public Property tblTypyPaletTableAdapter As tblTypyPaletTableAdapter
        Public Property tblStavyPaletTableAdapter As tblStavyPaletTableAdapter
        Public Property tblMaterialTableAdapter As tblMaterialTableAdapter
        Public Property tblPaletyTableAdapter As tblPaletyTableAdapter

        ''' <summary>
        ''' Writes the changes of each table whose adapter is set, lookup tables and materials before
        ''' the pallets that name them; returns how many rows were written.
        ''' </summary>
        Public Function UpdateAll(dataSet As dsData) As Integer
            ' Example: one changed, one deleted and one added material, then one added pallet,
            ' give 3 + 1 = 4.
            Dim pocet As Integer = 0
            For Each adapter As TableAdapterBase In {tblMerneJednotkyTableAdapter, tblTypyPaletTableAdapter,
                    tblStavyPaletTableAdapter, tblMaterialTableAdapter, tblPaletyTableAdapter}
                ' Tables(adapter.Tabulka) is the table of the same name; an adapter left Nothing
                ' leaves that table's changes pending.
                If adapter IsNot Nothing Then pocet += adapter.Update(dataSet.Tables(adapter.Tabulka))
            Next
            Return pocet
        End Function
    End Class
End Namespace
