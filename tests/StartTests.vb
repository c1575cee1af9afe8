Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithOverview()
        Dim program As Assembly = GetType(Bruch00).Assembly
        ' The entry point must be declared by the generated MyApplication, so the program starts
        ' through the application framework.
        Dim appType As Type = program.EntryPoint.DeclaringType
        Assert.Equal("Bruchrechnen_neu.My.MyApplication", appType.FullName)

        Dim app As Object = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm is protected, so reflection calls it to set MainForm without starting
        ' the message loop.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim mainForm As Form = appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.IsType(Of Bruch00)(mainForm)
        Assert.Equal("Inhalt Seite 0", mainForm.Text)
    End Sub

End Class
