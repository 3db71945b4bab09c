' The window as the program builds it, and its jobs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WindowTests

    ' Builds the window the way the program's start does: My.Application's OnCreateMainForm.
    Friend Shared Function StartForm() As Global.AKB48scroll2.AKB48scroll2
        ' Each call replaces MainForm on one shared application object, so parallel runs, which
        ' the assembly attribute turns off, would overwrite each other's form.
        Dim app As Object = Global.AKB48scroll2.My.MyProject.Application
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, hence the NonPublic flags.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return app.GetType().GetProperty("MainForm", flags).GetValue(app)
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithItsPicturesAndIcon()
        Using form = StartForm()
            For n As Integer = 1 To 67
                Assert.NotNull(form.Controls("a" & n).BackgroundImage)
            Next
            Assert.NotNull(form.p1.BackgroundImage)
            Using plain As New Form()
                ' A plain Form gets the default icon, so a different handle shows the program sets
                ' its own.
                Assert.NotEqual(plain.Icon.Handle, form.Icon.Handle)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GuideShipsBesideTheProgram()
        ' CodeBase is a URI, and LocalPath turns it into the folder holding the program assembly.
        Dim folder As String = Path.GetDirectoryName(New Uri(GetType(Global.AKB48scroll2.AKB48scroll2).Assembly.CodeBase).LocalPath)
        Assert.True(File.Exists(Path.Combine(folder, "読んでね.txt")))
    End Sub
End Class
