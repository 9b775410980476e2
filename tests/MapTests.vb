''' <summary>
''' Tests the MAP form in-process by clicking its buttons while Answering, from the Dialogs module,
''' answers each window they open and records its caption. Each instance shows a fresh form and
''' creates its own temporary folder; Dispose closes the form and deletes the folder. XYZfile and
''' OutputFileName are read and set without going through the form, so the constructor clears them
''' before each test. Dialog captions, label text and visibility, and the files written into the
''' folder carry the assertions.
''' </summary>
Public Class MapTests
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp path, so every instance works in its own empty folder.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly Map As New MAP()

    Sub New()
        XYZfile = Nothing
        OutputFileName = Nothing
        Map.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Map.Close()
        ' The recursive delete also removes any input and output files the test wrote.
        Directory.Delete(Folder, True)
    End Sub

    Private Function PickFolder(folderName As String, ParamArray answers() As Action(Of Form)) As List(Of String)
        ' Presetting SelectedPath makes pressing OK in the browser return this folder; passing ""
        ' and pressing Cancel leads to a "User Error" box instead.
        Map.FolderBrowserDialog1.SelectedPath = folderName
        Return Answering(Sub() Map.btn_OutputFolderSelect.PerformClick(), answers)
    End Function

    ''' <summary>
    ''' Sets XYZfile directly rather than through the open dialog, then presses Process and
    ''' dismisses the first window that appears.
    ''' </summary>
    Private Function DoIt(xyz As String) As List(Of String)
        XYZfile = Path.Combine(Folder, "in.XYZ")
        File.WriteAllText(XYZfile, xyz)
        Return Answering(Sub() Map.btn_Process.PerformClick(), AddressOf Dismiss)
    End Function

    <Fact>
    Sub Start_OpensMapWithPathLabelsHidden()
        Dim hidden As Boolean
        Dim captions = Answering(Sub() GetType(MAP).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}),
                                 Sub(f)
                                     Dim started = DirectCast(f, MAP)
                                     ' The labels are read from the form that startup opens,
                                     ' before that form is closed.
                                     hidden = Not (started.lbl_XYZFileLocation.Visible OrElse started.lbl_OutputLocation.Visible OrElse started.lbl_Done.Visible)
                                     f.Close()
                                 End Sub)
        Assert.Equal({"M.A.P - Version 1.0.0"}, captions)
        Assert.True(hidden)
    End Sub

    <Fact>
    Sub OpenFile_ReadsTheChosenFileAndShowsItsPath()
        Dim chosen = Path.Combine(Folder, "in.XYZ")
        File.WriteAllText(chosen, "")
        Answering(Sub() Map.btn_OpenFile.PerformClick(),
                  Sub(f)
                      ' The first ComboBox whose text is empty receives the full path before Open
                      ' is pressed.
                      AllControls(f).OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = chosen
                      Press("Open")(f)
                  End Sub)
        Assert.Equal(chosen, XYZfile)
        Assert.Equal(chosen, Map.lbl_XYZFileLocation.Text)

        Answering(Sub() Map.btn_OpenFile.PerformClick(), Press("Cancel"))
        ' After Cancel, XYZfile holds an empty string rather than Nothing.
        Assert.Equal("", XYZfile)
    End Sub

    <Fact>
    Sub OutputFolder_NamesTheFileBySecondsSinceMidnight()
        ' Floored because the file name holds whole seconds: if this reads 3600.7, it becomes
        ' 3600, and FPOS-3600.XYZ falls in range.
        Dim before = Math.Floor(Now.TimeOfDay.TotalSeconds)
        PickFolder(Folder, Press("OK"))
        Dim named = Text.RegularExpressions.Regex.Match(OutputFileName, "^" & Text.RegularExpressions.Regex.Escape(Folder & "\FPOS-") & "(\d+)\.XYZ$")
        Assert.True(named.Success, OutputFileName)
        Assert.InRange(CDbl(named.Groups(1).Value), before, Now.TimeOfDay.TotalSeconds)
        Assert.Equal(OutputFileName, Map.lbl_OutputLocation.Text)
        Assert.True(Map.lbl_OutputLocation.Visible)

        ' Two windows are answered in order: the browser is canceled, then the error box is
        ' dismissed.
        Assert.Equal({"Browse For Folder", "User Error"}, PickFolder("", Press("Cancel"), AddressOf Dismiss))
        Assert.False(Map.lbl_OutputLocation.Visible)
    End Sub

    <Fact>
    Sub DoIt_WritesOneLinePerAtomIntoTheChosenFolder()
        PickFolder(Folder, Press("OK"))
        ' {0} varies the frame index and H's z, giving -0.477 in frame 0 and -1.477 in frame 1;
        ' only atom lines appear in the output, comma-separated.
        Dim frame = "     2" & vbLf & " i =        {0}, time =        0.000, E =      -17.1" & vbLf & "  O         0.000        0.000        0.119" & vbLf & "  H         0.000        0.763       -{0}.477" & vbLf
        Assert.Equal({"Fascinating!"}, DoIt(String.Format(frame, 0) & String.Format(frame, 1)))
        Assert.Equal({"O,0.000,0.000,0.119", "H,0.000,0.763,-0.477", "O,0.000,0.000,0.119", "H,0.000,0.763,-1.477"},
                     File.ReadAllLines(Directory.GetFiles(Folder, "FPOS-*.XYZ").Single()))
    End Sub

    <Fact>
    Sub DoIt_SkipsHeaderLinesAndSpacesAndAShortLastGroup()
        OutputFileName = Path.Combine(Folder, "out.XYZ")
        ' Of these five lines, the expected output keeps only the C line with its three
        ' coordinates.
        DoIt("     H 9 9 9" & vbLf & "x i = 2 3 4" & vbLf & "C    1   2     3" & vbLf & vbLf & "N 7 8" & vbLf)
        Assert.Equal({"C,1,2,3"}, File.ReadAllLines(OutputFileName))
    End Sub

    <Fact>
    Sub DoIt_WithNoInputFile_ShowsMysteriousErrorAndWritesNothing()
        OutputFileName = Path.Combine(Folder, "out.XYZ")
        Assert.Equal({"Mysterious Error..."}, Answering(Sub() Map.btn_Process.PerformClick(), AddressOf Dismiss))
        Assert.False(File.Exists(OutputFileName))
    End Sub

    <Fact>
    Sub DoIt_WithNoOutputFolder_ShowsMysteriousErrorAndReleasesTheInput()
        Assert.Equal({"Mysterious Error..."}, DoIt("C 1 2 3" & vbLf))
        ' Opening with FileShare.None fails if any handle to the input file is still open.
        File.Open(XYZfile, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
        Assert.False(Map.ProgressBar1.Visible)
    End Sub

    ' The logo and the Auto button are raised through OnClick: a PictureBox has no PerformClick, and Auto starts disabled.
    Private Function Click(control As Control) As List(Of String)
        ' OnClick is protected, so it is fetched by reflection as a non-public instance method.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return Answering(Sub() onClick.Invoke(control, {EventArgs.Empty}), AddressOf Dismiss)
    End Function

    <Fact>
    Sub Logo_ShowsAbout()
        ' Exactly one window must open; its caption is not checked.
        Assert.Single(Click(Map.PictureBox5))
    End Sub

    <Fact>
    Sub AutoSet_WithNoFileChosen_ShowsAnErrorRatherThanCrashing()
        Assert.Equal({"What?"}, Click(Map.btnAutoRemoveSet))
    End Sub
End Class
