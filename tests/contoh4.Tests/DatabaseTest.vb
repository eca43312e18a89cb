Imports System.Data.Odbc
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works in a folder of its own, made the working folder, on a fresh penjualan.db made
''' from the schema file, as the program finds it beside itself.
''' </summary>
Public MustInherit Class DatabaseTest
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Dim schema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "penjualan.sql"))
        Environment.CurrentDirectory = folder
        For Each statement As String In schema.Split(";"c)
            If statement.Trim() <> "" Then Execute(statement)
        Next
    End Sub

    Protected Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New OdbcConnection(contoh4.My.Settings.penjualanConnectionString), command As New OdbcCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.AddWithValue("", value)
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New OdbcDataAdapter(sql, contoh4.My.Settings.penjualanConnectionString)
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
