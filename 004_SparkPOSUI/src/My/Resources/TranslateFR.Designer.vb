Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class TranslateFR
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SparkPOSUI.TranslateFR", GetType(TranslateFR).Assembly)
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
        
        Public Shared ReadOnly Property AboutUS() As String
            Get
                Return ResourceManager.GetString("AboutUS", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Accounts() As String
            Get
                Return ResourceManager.GetString("Accounts", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Company() As String
            Get
                Return ResourceManager.GetString("Company", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DataBase() As String
            Get
                Return ResourceManager.GetString("DataBase", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EnterYourPINCode() As String
            Get
                Return ResourceManager.GetString("EnterYourPINCode", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ExitSystem() As String
            Get
                Return ResourceManager.GetString("ExitSystem", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Inventory() As String
            Get
                Return ResourceManager.GetString("Inventory", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LoggedDatetime() As String
            Get
                Return ResourceManager.GetString("LoggedDatetime", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LogOut() As String
            Get
                Return ResourceManager.GetString("LogOut", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MainMenu() As String
            Get
                Return ResourceManager.GetString("MainMenu", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property POS() As String
            Get
                Return ResourceManager.GetString("POS", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reports() As String
            Get
                Return ResourceManager.GetString("Reports", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Save() As String
            Get
                Return ResourceManager.GetString("Save", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Settings() As String
            Get
                Return ResourceManager.GetString("Settings", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property User() As String
            Get
                Return ResourceManager.GetString("User", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property WorkPeriod() As String
            Get
                Return ResourceManager.GetString("WorkPeriod", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
