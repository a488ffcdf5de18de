Imports System.Reflection

''' <summary>
''' What the tests share: the data root under HOME (a new empty folder for each test run), copied
''' from the shipped data/Selvilia, and the startup form built and shown as the application
''' framework does it.
''' </summary>
Public Module Program

    Public ReadOnly Home As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    Public ReadOnly Root As String = Path.Combine(Home, "Selvilia")
    Private ReadOnly Shipped As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../data/Selvilia"))

    ''' <summary>Lays out a fresh data root from the shipped one.</summary>
    Public Sub NewDataRoot()
        ' A new run of the program: no frames, and the adapter released.
        Environment.SetEnvironmentVariable("PCAN_RX", Nothing)
        Peak.Can.Basic.PCANBasic.Uninitialize(81)
        If Directory.Exists(Root) Then Directory.Delete(Root, True)
        For Each file In Directory.GetFiles(Shipped, "*", SearchOption.AllDirectories)
            Dim target = Path.Combine(Root, file.Substring(Shipped.Length + 1))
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

    ''' <summary>
    ''' Points the CAN stand-in at frames that the test writes, one a line, and at a new file for
    ''' the frames that the program sends, whose path it returns.
    ''' </summary>
    Public Function Bus(ParamArray frames As String()) As String
        Dim rx = Path.Combine(Home, "rx.txt")
        Dim tx = Path.Combine(Home, "tx.txt")
        IO.File.WriteAllLines(rx, frames)
        IO.File.WriteAllText(tx, "")
        Environment.SetEnvironmentVariable("PCAN_RX", rx)
        Environment.SetEnvironmentVariable("PCAN_TX", tx)
        Return tx
    End Function

    ''' <summary>One tick of a timer, as Windows Forms gives it.</summary>
    Public Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Writes a datafile at the given place in the data root: the shipped LastTest with a run's
    ''' #DATAS rows. Hub rpm goes from 250 to 1500; the power is -2 at first (the losses), then 0,
    ''' then a hump that peaks at 950 hub rpm, 3800 engine rpm at the ratio of 4. Each row's tag
    ''' holds 70 fields, with 1013 mbar and 20 °C in fields 12 and 13.
    ''' </summary>
    Public Function WriteDatafile(relativePath As String, Optional scale As Double = 100) As String
        Dim rows As New Text.StringBuilder()
        For x = 250 To 1500 Step 5
            Dim y = If(x < 310, -2.0, If(x < 400, 0.0, scale * Math.Sin(Math.PI * (x - 400) / 1100)))
            Dim tag = Enumerable.Repeat("0", 70).ToArray()
            tag(12) = "1013" : tag(13) = "20"
            rows.Append(x & ";" & y & ";" & String.Join(";", tag) & vbCrLf)
        Next
        Dim lastTest = IO.File.ReadAllText(Path.Combine(Shipped, "UnnammedTests", "LastTest.SelviliaDatafile"))
        Dim target = Path.Combine(Root, relativePath)
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        IO.File.WriteAllText(target, lastTest.Replace("#DATAS" & vbCrLf, "#DATAS" & vbCrLf & rows.ToString()))
        Return target
    End Function

    ''' <summary>
    ''' Answers the next modal window that shows while the test waits on it: once a form that
    ''' the test picks is open, the action runs on it from the window's own message loop.
    ''' </summary>
    Public Sub WhenShown(pick As Func(Of Form, Boolean), action As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso pick(f))
                                   If shown Is Nothing Then Return
                                   timer.Stop()
                                   action(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Every control inside a control, at any depth.</summary>
    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Answers the next file dialog with a file name, as a person types it and opens it.</summary>
    Public Sub ChooseFile(fileName As String)
        WhenShown(Function(f) AllControls(f).OfType(Of Button)().Any(Function(b) b.Text = "Open" OrElse b.Text = "Save"),
                  Sub(f)
                      AllControls(f).OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                      AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next message box; the function returned gives its text once it has shown,
    ''' and Nothing before.
    ''' </summary>
    Public Function DismissMessageBox() As Func(Of String)
        Dim text As String = Nothing
        WhenShown(Function(f) f.GetType().Name.Contains("MessageBox"),
                  Sub(f)
                      text = String.Join(" ", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                          Where(Function(field) field.FieldType Is GetType(String)).Select(Function(field) field.GetValue(f)))
                      f.Close()
                  End Sub)
        Return Function() text
    End Function

    ''' <summary>Starts with a run as LastTest and enters the Graph page, which draws it.</summary>
    Public Function GraphPage() As Main
        NewDataRoot()
        WriteDatafile("UnnammedTests/LastTest.SelviliaDatafile")
        Dim form = StartMain()
        form.TabControl1.SelectedIndex = 3
        Raise(form.TabGraph, "OnEnter", EventArgs.Empty)
        Return form
    End Function
End Module
