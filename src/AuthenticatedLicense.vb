Imports GaldeLio.Licensing5


''' <summary>
''' Handler for the background reauthentication failure event, in the usual sender and
''' event-arguments shape.
''' </summary>
Public Delegate Sub BackgroundReauthenticationFailedHandler(ByVal sender As Object, ByVal e As BackgroundReauthenticationFailedEventArgs)

''' <summary>
''' Members are numbered from zero in declaration order, so Unvalidated is what an unset status
''' holds; inserting or reordering members changes their stored values.
''' </summary>
Public Enum AuthenticatedLicenseStatus
    ''' <summary>
    ''' Default value for status when it has not yet been checked.
    ''' </summary>
    Unvalidated

    ''' <summary>
    ''' The license is unauthenticated.
    ''' </summary>
    Unauthenticated

    ''' <summary>
    ''' The license is valid.
    ''' </summary>
    Valid

    ''' <summary>
    ''' The license has expired.
    ''' </summary>
    Expired

    ''' <summary>
    ''' The license is not valid for the current computer.
    ''' </summary>
    InvalidComputer

    ''' <summary>
    ''' The license is not valid for terminal services.
    ''' </summary>
    TerminalServicesNotAllowed

    ''' <summary>
    ''' The license is not valid for this product.
    ''' </summary>
    InvalidProduct

    ''' <summary>
    ''' The license key is invalid.
    ''' </summary>
    InvalidKey

    ''' <summary>
    ''' The license signature or digital certificate is invalid.
    ''' </summary>
    ''' <remarks>
    ''' This value shouldn't be returned, because the license file validation will not be performed if the signature is invalid.
    ''' </remarks>
	InvalidSignature
End Enum

''' <summary>
''' Succeeded is the zero value, so a result variable that was never assigned reads as success.
''' </summary>
Public Enum AuthenticationResult
    ''' <summary>
    ''' The license has been authenticated.
    ''' </summary>
    Succeeded

    ''' <summary>
    ''' The authentication key is not recognized.
    ''' </summary>
    InvalidKey

    ''' <summary>
    ''' Authentication for the authentication key has been revoked.
    ''' </summary>
    AuthenticationRevoked

    ''' <summary>
    ''' The computer makeup has changed since the last authentication, and the authentication key has previously been revoked due to a clone computer check.
    ''' </summary>
    ClonedComputerDetected

    ''' <summary>
    ''' The authentication key has already been authenticated on the maximum number of computers.
    ''' </summary>
    MaxAuthenticationsExceeded

    ''' <summary>
    ''' The authentication key has expired.
    ''' </summary>
    LicenseExpired
End Enum
