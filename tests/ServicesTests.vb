' Windows Forms under Mono wants one thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ServicesTests
    Inherits FormsTest

    ' A folder of this computer's services for the stand-in service manager, as SERVICES_DIR names it.
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' Writes one file containing Running for each name into this test's own folder and points
    ''' SERVICES_DIR at it before the click, so every later Stop resolves against this folder.
    ''' </summary>
    Private Function OpenServicesWithRunning(ParamArray names As String()) As services
        For Each name In names
            File.WriteAllText(Path.Combine(Folder, name), "Running")
        Next
        Environment.SetEnvironmentVariable("SERVICES_DIR", Folder)
        Start().Button1.PerformClick()
        Return Forms.services
    End Function

    Private Function Status(name As String) As String
        Return File.ReadAllText(Path.Combine(Folder, name))
    End Function

    ' Presses the button, closing each message box that it shows; returns how many it showed.
    Private Shared Function ClickClosingMessages(button As Button) As Integer
        Dim shown As New List(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' The timer ticks on the UI thread while the message box's
                                       ' modal loop runs, so each tick closes any message box that
                                       ' is newly open; the shown list stops a box that is still
                                       ' closing from being counted twice.
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso Not shown.Contains(f)).ToList()
                                           shown.Add(box)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            ' PerformClick returns only after the handler ends, including the modal boxes the
            ' timer closed, so the count is final.
            button.PerformClick()
        End Using
        Return shown.Count
    End Function

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        ' The base clears the default forms first; then the folder and its status files are
        ' deleted recursively.
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub CheckAllTicksAndClearsEveryServiceBox()
        Using form As New services()
            Dim boxes = {form.disableIPbox, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox5, form.CheckBox6,
                         form.CheckBox7, form.CheckBox8, form.CheckBox9, form.CheckBox10, form.CheckBox11}
            ' CheckBox4 is already ticked before CheckBox13 is ticked, so the test shows that
            ' check-all leaves a ticked box ticked and that unticking CheckBox13 clears it too.
            form.CheckBox4.Checked = True

            form.CheckBox13.Checked = True
            Assert.All(boxes, Sub(box) Assert.True(box.Checked))

            form.CheckBox13.Checked = False
            Assert.All(boxes, Sub(box) Assert.False(box.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub DisableStopsExactlyTheTickedServices()
        ' WSearch and SCardSvr are created Running but left unticked, so they must stay Running
        ' while the three ticked services are stopped.
        Dim form = OpenServicesWithRunning("iphlpsvc", "Dnscache", "Fax", "WSearch", "SCardSvr")
        form.disableIPbox.Checked = True
        form.CheckBox11.Checked = True
        form.CheckBox9.Checked = True

        Assert.Equal(0, ClickClosingMessages(form.Button1))

        Assert.Equal({"Stopped", "Stopped", "Stopped", "Running", "Running"},
                     {"iphlpsvc", "Dnscache", "Fax", "WSearch", "SCardSvr"}.Select(AddressOf Status))
        Assert.Equal(40, form.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub DisableReportsAMissingServiceAndStopsTheRest()
        ' Dnscache has no file here, so stopping it throws InvalidOperationException; the test
        ' expects exactly one message box while iphlpsvc and Fax are still stopped.
        Dim form = OpenServicesWithRunning("iphlpsvc", "Fax")
        form.disableIPbox.Checked = True
        form.CheckBox11.Checked = True
        form.CheckBox9.Checked = True

        Assert.Equal(1, ClickClosingMessages(form.Button1))

        Assert.Equal("Stopped", Status("iphlpsvc"))
        Assert.Equal("Stopped", Status("Fax"))
        ' Stop checks that the file exists before writing, so a missing service never gains a
        ' file.
        Assert.False(File.Exists(Path.Combine(Folder, "Dnscache")))
        Assert.Equal(40, form.ProgressBar1.Value)
    End Sub

End Class
