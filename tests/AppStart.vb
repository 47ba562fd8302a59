Imports MicroFour.StrataFrame.Data
Imports RadioButtonTest

''' <summary>
''' Started by AppTests in a child process, since AppMain.Main ends its process with End. Once the
''' main window is up, it prints the application key, the data sources and the main form's name,
''' and closes that form.
''' </summary>
Module AppStart

    Sub Main()
        AddHandler Application.Idle, AddressOf ReportAndClose
        AppMain.Main()
    End Sub

    Private Sub ReportAndClose(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf ReportAndClose
        Dim mainForm As Form = Application.OpenForms(0)
        mainForm.Close()
        Console.WriteLine("{0}: {1}; {2}", ConnectionManager.ApplicationKey,
                          String.Join(", ", ConnectionManager.DataSources.Values.Select(Function(s) s.Title & "/" & s.Database)), mainForm.Name)
    End Sub

End Module
