' Holds a form's state for DAO access to an Access database: a list table and an item table with
' their recordsets, the current list and item selections, and change and loading flags.
Imports C1.Win.C1FlexGrid.Classic

Friend Class ItemListForm

    ''' <summary>
    ''' The only public field, so code outside the class can read or set the display mode.
    ''' </summary>
    Public _selection As AppGlobals.DisplayMode
    Private _databasePath As String
    Private _itemTableName As String
    Private _database As Microsoft.Office.Interop.Access.Dao.Database
    Private _listTable As Microsoft.Office.Interop.Access.Dao.TableDef
    Private _listRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Private _itemTable As Microsoft.Office.Interop.Access.Dao.TableDef
    Private _itemRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Private _isChanged As Boolean
    Private _selectedListName As String
    Private _selectedItemName As String
    Private _isLoading As Boolean

End Class
