''' <summary>
''' Drives the others form through the main form's second button, then checks its registry writes
''' and its hover help. Each test opens the form through Start, so FormsTest's Dispose clears the
''' default forms between tests and the three option boxes are made visible on every opening. The
''' option theory deletes each registry value in Values, ticks one box and applies the options, then
''' checks every value in the registry. The hover test calls the protected mouse handlers by
''' reflection.
''' </summary>
Public Class OthersTests
    Inherits FormsTest

    ' Each option's registry values: the box that writes it, its key, its name and its value.
    Private Shared ReadOnly Values As (Box As String, Key As String, Name As String, Value As Integer)() = {
        ("optimizebox", "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\VisualEffects", "VisualFXSetting", 2),
        ("increasemaxbox", "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPer1_0Server", 12),
        ("increasemaxbox", "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer", 12),
        ("enablesecuritybox", "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\wscsvc", "Start", 2)}

    ''' <summary>
    ''' Goes through the main form's second button, so the three option boxes are made visible, as
    ''' they are for the user.
    ''' </summary>
    Private Shared Function OpenOthers() As others
        Start().Button2.PerformClick()
        Return Forms.others
    End Function

    ''' <summary>
    ''' Splits a full key path at its first backslash: a path starting with HKEY_LOCAL_MACHINE picks
    ''' the local machine hive and any other picks the current user. The rest is opened as a
    ''' writable subkey, so HKEY_CURRENT_USER\Software\X opens Software\X. A missing key is skipped,
    ''' and False stops DeleteValue from throwing when the value is absent.
    ''' </summary>
    Private Shared Sub DeleteValue(key As String, name As String)
        Dim hive = If(key.StartsWith("HKEY_LOCAL_MACHINE"), Registry.LocalMachine, Registry.CurrentUser)
        Using subKey = hive.OpenSubKey(key.Substring(key.IndexOf("\"c) + 1), True)
            If subKey IsNot Nothing Then subKey.DeleteValue(name, False)
        End Using
    End Sub

    ' Raises a mouse event on a control, as the pointer does.
    Private Shared Sub Raise(control As Control, handler As String)
        ' OnMouseHover and OnMouseLeave are protected on Control, so they are found with the
        ' NonPublic and Instance flags and invoked with empty EventArgs, which raises the event
        ' and runs the form's handlers.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MainFormButtonsOpenServicesAndOthers()
        Dim main = Start()

        main.Button1.PerformClick()
        Assert.True(Forms.services.Visible)

        main.Button2.PerformClick()
        Assert.True(Forms.others.Visible)
        Assert.True(Forms.others.optimizebox.Visible)
        Assert.True(Forms.others.increasemaxbox.Visible)
        Assert.True(Forms.others.enablesecuritybox.Visible)
    End Sub

    <Theory>
    <InlineData("optimizebox")>
    <InlineData("increasemaxbox")>
    <InlineData("enablesecuritybox")>
    Public Sub EachOptionWritesOnlyItsOwnValues(box As String)
        ' Clearing all four values first means no value left by an earlier run or another case can
        ' pass the check below.
        For Each v In Values
            DeleteValue(v.Key, v.Name)
        Next
        Dim form = OpenOthers()

        ' The box is found by name among the form's top-level controls, so each InlineData name
        ' must match a control placed directly on the form.
        CType(form.Controls(box), CheckBox).Checked = True
        form.Button1.PerformClick()

        For Each v In Values
            ' A value belonging to the ticked box must read back as its integer, and every other
            ' value must still be absent, which GetValue reports as the default Nothing; ticking
            ' increasemaxbox expects both Internet Settings values at 12.
            Assert.Equal(If(v.Box = box, CObj(v.Value), Nothing), Registry.GetValue(v.Key, v.Name, Nothing))
        Next
        Assert.Equal(40, form.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub HoveringSecurityCenterShowsItsDescription()
        Dim form = OpenOthers()

        Raise(form.enablesecuritybox, "OnMouseHover")
        Dim box = Forms.information
        Assert.True(box.Visible)
        Assert.True(box.Label8.Visible)
        Assert.All({box.Label1, box.Label3, box.Label4, box.Label5, box.Label6, box.Label7}, Sub(label) Assert.False(label.Visible))

        Raise(form.enablesecuritybox, "OnMouseLeave")
        Assert.False(box.Visible)
    End Sub

End Class
