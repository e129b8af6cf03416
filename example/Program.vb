Imports GaldeLio.Licensing5.WPF

''' <summary>
''' Does a caller's part: reads the windows' texts through a ResourceWrapper and reports failed
''' background reauthentications through a BackgroundReauthenticationFailedHandler.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim wrapper As New ResourceWrapper()
        ' Declared As Object so the property reads below are late bound and resolved by name at
        ' run time, as a binding would read them.
        Dim installForm As Object = wrapper.AuthenticatedLicenseInstallForm
        Console.WriteLine(installForm.Window_Title)
        Console.WriteLine("  " & installForm.messageLabel_Text)
        For Each button As String In {"save", "load", "install", "uninstall", "close"}
            ' The property name is built from the word, so "save" reads saveButton_Content; a word
            ' with no matching property fails only at run time.
            Console.WriteLine("  [" & CallByName(installForm, button & "Button_Content", CallType.Get) & "]")
        Next
        For stepNumber As Integer = 1 To 6
            ' Reads Label_Content1 through Label_Content6 in step order.
            Console.WriteLine("  " & CallByName(installForm, "Label_Content" & stepNumber, CallType.Get))
        Next
        Console.WriteLine(CObj(wrapper.EncryptedLicenseInstallForm).Window_Title)
        Console.WriteLine(CObj(wrapper.EvaluationDialog).Window_Title)

        Dim handler As BackgroundReauthenticationFailedHandler =
            Sub(sender, e) Console.WriteLine("Background reauthentication failed: " & e.Result.ToString())
        For Each argument As String In args
            ' IsDefined with a string matches member names exactly, so a number such as "2" or a
            ' name in another case is reported as not a result instead of being parsed.
            If [Enum].IsDefined(GetType(AuthenticationResult), argument) Then
                handler(Nothing, New BackgroundReauthenticationFailedEventArgs([Enum].Parse(Of AuthenticationResult)(argument)))
            Else
                Console.WriteLine(argument & " is not an authentication result")
            End If
        Next
    End Sub
End Module
