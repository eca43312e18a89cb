Imports System.Data.Odbc
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on a fresh penjualan.db made from the schema file beside the program, as the
''' program finds it there, started from a working folder of its own that holds no database.
''' </summary>
Public MustInherit Class DatabaseTest
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Shared ReadOnly database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "penjualan.db")
    Private Shared ReadOnly connectionString As String = "Driver=SQLite3;Database=" & database

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Dim schema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "penjualan.sql"))
        Environment.CurrentDirectory = folder
        File.Delete(database)
        For Each statement As String In schema.Split(";"c)
            If statement.Trim() <> "" Then Execute(statement)
        Next
    End Sub

    Protected Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New OdbcConnection(connectionString), command As New OdbcCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.AddWithValue("", value)
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New OdbcDataAdapter(sql, connectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Types into a box as a user does and leaves it with Tab: Mono's Form.Validate does not
    ''' check the focused box, so its text reaches the row only when the focus moves on.
    ''' </summary>
    Protected Shared Sub TypeInto(box As Control, text As String)
        Dim form As Form = box.FindForm()
        form.ActiveControl = box
        box.Text = text
        form.SelectNextControl(box, True, True, True, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = startFolder
        Directory.Delete(folder, True)
    End Sub
End Class
