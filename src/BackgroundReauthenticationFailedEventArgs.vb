''' <summary>
''' Event arguments for a failed background reauthentication: the result that the reauthentication got.
''' </summary>
Public Class BackgroundReauthenticationFailedEventArgs
    Inherits EventArgs

    Private ReadOnly _Result As AuthenticationResult

    Public Sub New(ByVal result As AuthenticationResult)
        _Result = result
    End Sub

    Public ReadOnly Property Result() As AuthenticationResult
        Get
            Return _Result
        End Get
    End Property
End Class
