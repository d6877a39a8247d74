''' <summary>
''' The mods listed by frmGameRangerModSelector and kept in ModData.xml, one row a mod.
''' </summary>
Public Class ModsTable
    Inherits DataTable

    Public Sub New()
        MyBase.New("ModsTable")
        Columns.Add("Description", GetType(String))
        Columns.Add("Path", GetType(String))
        Columns.Add("ConfigFile", GetType(String))
        Columns.Add("ExtraCommands", GetType(String))
        PrimaryKey = New DataColumn() {Columns.Add("PK", GetType(Guid))}
    End Sub

    ''' <summary>
    ''' Each new row gets a key of its own, as Add Mod gives none.
    ''' </summary>
    Private Sub ModsTable_TableNewRow(sender As Object, e As DataTableNewRowEventArgs) Handles MyBase.TableNewRow
        e.Row("PK") = Guid.NewGuid
    End Sub
End Class
