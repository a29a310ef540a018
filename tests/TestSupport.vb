<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a copy of the empty database for each test, the program's windows as it opens them,
''' answers to the modal boxes that a test meets, and the addresses that the browser stand-in was given.
''' </summary>
Friend Module TestSupport
    ''' <summary>The folder of the test build, where the program and its empty database lie.</summary>
    Private ReadOnly BuildFolder As String = Path.GetDirectoryName(New Uri(GetType(TestSupport).Assembly.CodeBase).LocalPath)

    Friend ReadOnly Property Windows As Carp_Angler.My.MyProject.MyForms
        Get
            Return Carp_Angler.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Points the program at a copy of the empty database that lies beside it, and shows the main window.</summary>
    Friend Function StartWithNewDatabase() As Form1
        UseNewDatabase()
        Return Restart()
    End Function

    Friend Sub UseNewDatabase()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "CarpAngler" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(BuildFolder, "CarpAngler.db"), Path.Combine(folder, "CarpAngler.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    ''' <summary>Closes every window and shows the main window again, as a new start of the program does.</summary>
    Friend Function Restart() As Form1
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            window.Dispose()
        Next
        Windows.Form1.Show()
        Application.DoEvents()
        Return Windows.Form1
    End Function

    ' Mono's file dialog opens in the folder that it showed last, which may be the build folder of a run that is
    ' gone, and there it takes no file. So the screens' dialogs open in this build folder.
    Friend Function OpenFish() As FrmFish
        Windows.Form1.Button1.PerformClick()
        Application.DoEvents()
        Windows.FrmFish.OpenFileDialog1.InitialDirectory = BuildFolder
        Return Windows.FrmFish
    End Function

    Friend Function OpenLocation() As FrmLocation
        Windows.Form1.Button2.PerformClick()
        Application.DoEvents()
        Windows.FrmLocation.OpenFileDialog1.InitialDirectory = BuildFolder
        Return Windows.FrmLocation
    End Function

    Friend Const Conflict As String = "The record could not be saved because another user has changed or deleted it."

    ''' <summary>Deletes every record of an adapter's table, as another user of the same database does.</summary>
    Friend Sub DeleteAsAnotherUser(ByVal adapter As SqliteTableAdapter)
        Dim table As New DataTable()
        adapter.Fill(table)
        For Each row As DataRow In table.Rows
            row.Delete()
        Next
        adapter.Update(table)
    End Sub

    ''' <summary>Writes a small PNG file whose middle pixel has the given colour.</summary>
    Friend Function PictureFile(ByVal color As Color) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using bitmap As New Bitmap(4, 3)
            bitmap.SetPixel(1, 1, color)
            bitmap.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    Friend Function MiddlePixel(ByVal picture As Image) As Color
        Return CType(picture, Bitmap).GetPixel(1, 1)
    End Function

    ''' <summary>
    ''' Runs act and answers the modal boxes that it opens, in turn, with answers; returns what each box said.
    ''' A box that no answer is left for is cancelled, so that no test hangs.
    ''' </summary>
    Friend Function Answering(ByVal act As Action, ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(window) window.Modal AndAlso window.Visible AndAlso window.Tag IsNot timer)
                If box Is Nothing Then Return
                box.Tag = timer
                Dim message As PropertyInfo = box.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance)
                said.Add(If(message Is Nothing, box.Text, CStr(message.GetValue(box))))
                If said.Count <= answers.Length Then answers(said.Count - 1)(box) Else Cancel(box)
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    Friend Sub Ok(ByVal box As Form)
        box.DialogResult = DialogResult.OK
    End Sub

    Friend Sub Cancel(ByVal box As Form)
        box.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>Types a file's path into an open file dialog and clicks its Open button.</summary>
    Friend Function Choose(ByVal file As String) As Action(Of Form)
        Return Sub(box)
                   Dim controls As List(Of Control) = AllControls(box)
                   controls.OfType(Of ComboBox)().First(Function(combo) combo.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   controls.OfType(Of Button)().First(Function(button) button.Text.Replace("&", "") = "Open").PerformClick()
               End Sub
    End Function

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim result As New List(Of Control)
        For Each child As Control In parent.Controls
            result.Add(child)
            result.AddRange(AllControls(child))
        Next
        Return result
    End Function

    ''' <summary>Runs act with the browser stand-in on PATH and returns the addresses that it was given.</summary>
    Friend Function BrowserAddresses(ByVal act As Action) As String()
        Dim folder As String = BuildFolder
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder)
        Loop
        Dim log As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PATH", Path.Combine(folder, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        act()
        Dim waited As Stopwatch = Stopwatch.StartNew()
        Do Until File.Exists(log) OrElse waited.ElapsedMilliseconds > 3000
            Threading.Thread.Sleep(50)
        Loop
        Threading.Thread.Sleep(100)
        Return If(File.Exists(log), File.ReadAllLines(log), New String() {})
    End Function
End Module
