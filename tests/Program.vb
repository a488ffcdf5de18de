Imports System.Reflection

''' <summary>
''' What the tests share: the data root under HOME (a new empty folder for each test run), copied
''' from the shipped data/Selvilia, and the startup form built and shown as the application
''' framework does it.
''' </summary>
Public Module Program

    Public ReadOnly Home As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    Public ReadOnly Root As String = Path.Combine(Home, "Selvilia")

    ''' <summary>Lays out a fresh data root from the shipped one.</summary>
    Public Sub NewDataRoot()
        If Directory.Exists(Root) Then Directory.Delete(Root, True)
        Dim shipped = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../data/Selvilia"))
        For Each file In Directory.GetFiles(shipped, "*", SearchOption.AllDirectories)
            Dim target = Path.Combine(Root, file.Substring(shipped.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
    End Sub

    ''' <summary>
    ''' Builds the startup form as the application framework does (OnCreateMainForm), and shows
    ''' it so that its Load runs.
    ''' </summary>
    Public Function StartMain() As Main
        My.MyProject.Forms.Main = Nothing
        Dim app As New My.MyApplication()
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = DirectCast(GetType(My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Main)
        Assert.Same(My.MyProject.Forms.Main, form)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises an event of a control as Windows Forms does, through its OnX method.</summary>
    Public Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing,
                                   {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub
End Module
