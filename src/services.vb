' Stops a user-chosen set of local Windows services from a form. Each of eleven private routines
' opens a ServiceController on the local machine for one fixed service name, asks it to stop,
' reports any failure in a message box, and then disposes the controller. Button1 runs the
' routines for the checked boxes one after another on the UI thread, and CheckBox13 checks or
' clears all eleven boxes at once. Every routine resets the shared ProgressBar1 and steps it from
' 0 to 40, so the bar shows only the routine that ran last, not the whole batch.
Imports System.ServiceProcess

Public Class services
    ''' <summary>
    ''' Stops the service keyed iphlpsvc. The ten routines below repeat these steps exactly,
    ''' changing only ServiceName, so any change to the pattern has to be made in all eleven.
    ''' </summary>
    Private Sub iphelper()
        ' Maximum is set before Value because ProgressBar throws ArgumentOutOfRangeException for a
        ' Value outside Minimum..Maximum. The steps 10, 20, 30 and 40 all stay inside 0..40.
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        ' The wait cursor is restored at the end. Stop is the only call whose exceptions are
        ' caught, so a failed stop still reaches that restore line.
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        ' "." is the local computer, so this routine never targets a remote machine.
        sc.MachineName = "."
        sc.ServiceName = "iphlpsvc"

        ProgressBar1.Value = 30

        ' Any exception's message is shown, so a service that is missing, already stopped, or that
        ' the process lacks rights to stop is reported. Stop sends the stop request and returns
        ' without waiting for the Stopped state.
        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Dispose runs after the Try block whether or not Stop succeeded, which releases the
        ' controller's service handle on both paths.
        sc.Dispose()

        ' Reaching 40 (the Maximum) marks this routine as finished. The next selected routine
        ' resets the bar by setting Value back to 10.
        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ParentalControls()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        ' The only difference from iphelper is this key name. The progress, cursor and error
        ' handling are identical.
        sc.ServiceName = "WPCSvc"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub windowssearch()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "WSearch"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub smartcard()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "SCardSvr"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DisableSmartCardRemovalPolicy()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "SCPolicySvc"

        ProgressBar1.Value = 30

        ' As in every routine, a failure here shows one message box and returns normally. The
        ' caller therefore moves on to the next checked box.
        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DisableWindowsBiometricService()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "WbioSrvc"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TabletPCInputService()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "TabletInputService"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HomeGroupProvider()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "HomeGroupProvider"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HomeGroupListener()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        sc.ServiceName = "HomeGroupListener"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dnsclient()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        ' Dnscache is the key name this routine targets. Renaming the checkbox or the routine does
        ' not change which service is stopped.
        sc.ServiceName = "Dnscache"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Fax()
        ProgressBar1.Maximum = 40
        ProgressBar1.Minimum = 0
        ProgressBar1.Enabled = True

        ProgressBar1.Value = 10
        Me.Cursor = Cursors.WaitCursor

        ProgressBar1.Value = 20

        Dim sc As New ServiceController
        sc.MachineName = "."
        ' The service key and the routine share the name Fax, but the key string alone decides
        ' which service is opened.
        sc.ServiceName = "Fax"

        ProgressBar1.Value = 30

        Try
            sc.Stop()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sc.Dispose()

        ProgressBar1.Value = 40
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order that does not follow the checkbox numbers. Each selected
    ''' routine runs to completion before the next starts, and the form stays unresponsive
    ''' meanwhile. For example, with CheckBox4 and CheckBox11 checked, if stopping SCPolicySvc
    ''' fails, its message box must be dismissed, and then dnsclient still runs.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' disableIPbox maps to iphelper. The other boxes map by the calls below, for example
        ' CheckBox4 to SCPolicySvc and CheckBox11 to Dnscache.
        If disableIPbox.Checked = True Then
            iphelper()
        End If

        If CheckBox4.Checked = True Then
            DisableSmartCardRemovalPolicy()
        End If

        If CheckBox6.Checked = True Then
            TabletPCInputService()
        End If

        If CheckBox8.Checked = True Then
            HomeGroupListener()
        End If

        If CheckBox10.Checked = True Then
            windowssearch()
        End If

        If CheckBox11.Checked = True Then
            dnsclient()
        End If

        If CheckBox7.Checked = True Then
            HomeGroupProvider()
        End If

        If CheckBox5.Checked = True Then
            DisableWindowsBiometricService()
        End If

        If CheckBox3.Checked = True Then
            smartcard()
        End If

        If CheckBox2.Checked = True Then
            ParentalControls()
        End If


        ' Fax is checked last, so its stop request is sent after every other selected service.
        If CheckBox9.Checked = True Then
            Fax()
        End If

    End Sub


    ''' <summary>
    ''' Sets or clears the same eleven boxes that Button1 reads. Nothing is stopped here; the
    ''' services only change when Button1 is clicked. Unchecking CheckBox13 clears every box,
    ''' including ones the user had checked individually before selecting all.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox13.CheckedChanged

        ' Only the checked state is copied to the boxes. Toggling CheckBox13 twice leaves all
        ' eleven cleared, whatever they were before.
        If CheckBox13.Checked = True Then
            disableIPbox.Checked = True
            CheckBox4.Checked = True
            CheckBox8.Checked = True
            CheckBox6.Checked = True
            CheckBox10.Checked = True
            CheckBox11.Checked = True
            CheckBox7.Checked = True
            CheckBox5.Checked = True
            CheckBox3.Checked = True
            CheckBox9.Checked = True
            CheckBox2.Checked = True

        Else

            disableIPbox.Checked = False
            CheckBox4.Checked = False
            CheckBox8.Checked = False
            CheckBox6.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
            CheckBox7.Checked = False
            CheckBox5.Checked = False
            CheckBox3.Checked = False
            CheckBox9.Checked = False
            CheckBox2.Checked = False


        End If
    End Sub

    ''' <summary>
    ''' The load handler does no setup, so the form opens with its controls in their initial state
    ''' and the progress bar untouched until a routine runs.
    ''' </summary>
    Private Sub services_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
