Imports GaldeLio.Licensing5.WPF
Imports Xunit

Public Class LibraryTests
    <Fact>
    Public Sub ResourceWrapperHandsTheWindowsTextsFromTheEmbeddedResources()
        ' Read as a binding does: the property off the object that the wrapper hands.
        Dim wrapper As New ResourceWrapper()
        ' Held as Object so each property below is looked up by name at run time, the way a
        ' binding reads it.
        Dim installForm As Object = wrapper.AuthenticatedLicenseInstallForm
        Dim encryptedForm As Object = wrapper.EncryptedLicenseInstallForm
        Dim evaluationDialog As Object = wrapper.EvaluationDialog

        Assert.Equal("Authenticated License Install Form", CStr(installForm.Window_Title))
        Assert.Equal("1. Save remote computer's unique ID to a file by clicking Save", CStr(installForm.Label_Content1))
        Assert.Equal("Encrypted License Install Form", CStr(encryptedForm.Window_Title))
        Assert.Equal("Evaluation Dialog", CStr(evaluationDialog.Window_Title))

        Dim other As New ResourceWrapper()
        ' A second wrapper hands the very same objects, so the texts come from shared instances,
        ' not one set per wrapper.
        Assert.Same(installForm, other.AuthenticatedLicenseInstallForm)
        Assert.Same(encryptedForm, other.EncryptedLicenseInstallForm)
        Assert.Same(evaluationDialog, other.EvaluationDialog)
    End Sub

    <Fact>
    Public Sub HandlerReceivesTheSenderAndTheFailedResult()
        Dim received As BackgroundReauthenticationFailedEventArgs = Nothing
        Dim receivedSender As Object = Nothing
        Dim handler As BackgroundReauthenticationFailedHandler =
            Sub(sender, e)
                ' The handler runs synchronously when invoked, so both captured values are set
                ' before the assertions read them.
                receivedSender = sender
                received = e
            End Sub
        Dim source As New Object()

        ' Called directly with a distinct object as sender to check that the delegate passes the
        ' sender through unchanged.
        handler(source, New BackgroundReauthenticationFailedEventArgs(AuthenticationResult.AuthenticationRevoked))

        Assert.Same(source, receivedSender)
        Assert.Equal(AuthenticationResult.AuthenticationRevoked, received.Result)
    End Sub

    <Fact>
    Public Sub EnumsStartAtTheirZeroValueAndFollowDeclarationOrder()
        ' Each enum's default value is its first member, so an unset field of these types reads as
        ' Unvalidated, Succeeded, Exit or Hex.
        Assert.Equal(AuthenticatedLicenseStatus.Unvalidated, CType(0, AuthenticatedLicenseStatus))
        Assert.Equal(AuthenticationResult.Succeeded, CType(0, AuthenticationResult))
        Assert.Equal(EvaluationDialogResult.Exit, CType(0, EvaluationDialogResult))
        Assert.Equal(TextEncoding.Hex, CType(0, TextEncoding))

        ' Comparing names by position pins each member to its value; inserting or reordering a
        ' member shifts every later value and fails here.
        Assert.Equal({"Unvalidated", "Unauthenticated", "Valid", "Expired", "InvalidComputer",
                      "TerminalServicesNotAllowed", "InvalidProduct", "InvalidKey", "InvalidSignature"},
                     OrderedNames(GetType(AuthenticatedLicenseStatus)))
        Assert.Equal({"Succeeded", "InvalidKey", "AuthenticationRevoked", "ClonedComputerDetected",
                      "MaxAuthenticationsExceeded", "LicenseExpired"},
                     OrderedNames(GetType(AuthenticationResult)))
        Assert.Equal({"Exit", "Continue", "InstallLicense"}, OrderedNames(GetType(EvaluationDialogResult)))
        Assert.Equal({"Hex", "Base32"}, OrderedNames(GetType(TextEncoding)))
    End Sub

    ''' <summary>
    ''' The member names by value 0, 1, 2, ...; a gap or a repeated value leaves a Nothing in its place.
    ''' </summary>
    Private Shared Function OrderedNames(ByVal enumType As Type) As String()
        ' The member count fixes the range of values tried: an enum with members valued 0, 1 and 2
        ' gives a count of 3 and looks up the names for 0 to 2.
        Dim count As Integer = [Enum].GetValues(enumType).Length
        Return Enumerable.Range(0, count).Select(Function(value) [Enum].GetName(enumType, value)).ToArray()
    End Function
End Class
