''' <summary>
''' Reaches the program's own default forms, as its main form's buttons join them, and disposes them
''' after each test so that the next one starts afresh.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend Shared ReadOnly Property Forms As Windows_Booster.My.MyProject.MyForms
        Get
            Return Windows_Booster.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows the main form, as the program starts.
    ''' </summary>
    Friend Shared Function Start() As Form1
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.services = Nothing
        Forms.others = Nothing
        Forms.information = Nothing
    End Sub

End Class
