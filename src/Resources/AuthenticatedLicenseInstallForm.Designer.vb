Namespace Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class AuthenticatedLicenseInstallForm
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GaldeLio.Licensing5.WPF.AuthenticatedLicenseInstallForm", GetType(AuthenticatedLicenseInstallForm).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Close.
        '''</summary>
        Public Shared ReadOnly Property closeButton_Content() As String
            Get
                Return ResourceManager.GetString("closeButton_Content", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Install...
        '''</summary>
        Public Shared ReadOnly Property installButton_Content() As String
            Get
                Return ResourceManager.GetString("installButton_Content", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 1. Save remote computer&apos;s unique ID to a file by clicking Save.
        '''</summary>
        Public Shared ReadOnly Property Label_Content1() As String
            Get
                Return ResourceManager.GetString("Label_Content1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 2. Copy the file to the computer used to generate license files.
        '''</summary>
        Public Shared ReadOnly Property Label_Content2() As String
            Get
                Return ResourceManager.GetString("Label_Content2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 3. Upload the file to the web page used for license file generation.
        '''</summary>
        Public Shared ReadOnly Property Label_Content3() As String
            Get
                Return ResourceManager.GetString("Label_Content3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 4. Download the new license file and copy it to the remote computer.
        '''</summary>
        Public Shared ReadOnly Property Label_Content4() As String
            Get
                Return ResourceManager.GetString("Label_Content4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 5. View the license file and confirm, if necessary.
        '''</summary>
        Public Shared ReadOnly Property Label_Content5() As String
            Get
                Return ResourceManager.GetString("Label_Content5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 6. Install the license file by clicking Install.
        '''</summary>
        Public Shared ReadOnly Property Label_Content6() As String
            Get
                Return ResourceManager.GetString("Label_Content6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to View....
        '''</summary>
        Public Shared ReadOnly Property loadButton_Content() As String
            Get
                Return ResourceManager.GetString("loadButton_Content", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enter the authentication key.
        '''</summary>
        Public Shared ReadOnly Property messageLabel_Text() As String
            Get
                Return ResourceManager.GetString("messageLabel_Text", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Save....
        '''</summary>
        Public Shared ReadOnly Property saveButton_Content() As String
            Get
                Return ResourceManager.GetString("saveButton_Content", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Uninstall.
        '''</summary>
        Public Shared ReadOnly Property uninstallButton_Content() As String
            Get
                Return ResourceManager.GetString("uninstallButton_Content", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Authenticated License Install Form.
        '''</summary>
        Public Shared ReadOnly Property Window_Title() As String
            Get
                Return ResourceManager.GetString("Window_Title", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
