''' <summary>
''' Checks which form the program's startup builds from the command line: Form_Pelg with no
''' argument, otherwise the form the first argument names.
''' </summary>
Public Class StartTests

    ''' <summary>The program's own start, with the command line set as the user gives it.</summary>
    Private Class Start
        Inherits contoh4.My.MyApplication

        ''' <summary>
        ''' Sets the command line the base class reads, then has it create the main form and returns
        ''' it without running the application.
        ''' </summary>
        Public Function MainFormFor(ParamArray args() As String) As Form
            Me.InternalCommandLine = New ObjectModel.ReadOnlyCollection(Of String)(args)
            Me.OnCreateMainForm()
            Return Me.MainForm
        End Function
    End Class

    <Theory>
    <InlineData("Form_Pelg")>
    <InlineData("Form_Browse_Pelg", "Form_Browse_Pelg")>
    <InlineData("Form_Brg", "Form_Brg")>
    Public Sub OpensTheFormTheFirstArgumentNames(expected As String, ParamArray args() As String)
        Using form As Form = New Start().MainFormFor(args)
            Assert.Equal(expected, form.Name)
        End Using
    End Sub
End Class
