Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource1
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("T7.Resource1", GetType(Resource1).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property inactive() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("inactive", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend Shared ReadOnly Property InqUSBsetup() As String
            Get
                Return ResourceManager.GetString("InqUSBsetup", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend Shared ReadOnly Property InqUSBsetupBU() As String
            Get
                Return ResourceManager.GetString("InqUSBsetupBU", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend Shared ReadOnly Property InqUSBsetupET() As String
            Get
                Return ResourceManager.GetString("InqUSBsetupET", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property pillars_of_creation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pillars_of_creation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property ringin() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("ringin", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property ringout() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("ringout", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound1() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound1", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound104() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound104", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound105() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound105", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound108() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound108", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound111() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound111", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound112() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound112", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound12() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound12", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound13() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound13", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound131() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound131", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound136() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound136", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound14() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound14", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound16() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound16", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound17() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound17", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound18() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound18", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound181() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound181", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound19() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound19", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound20() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound20", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound21() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound21", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound22() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound22", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound240() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound240", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound243() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound243", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound25() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound25", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound27() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound27", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound28() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound28", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound29() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound29", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound3() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound3", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound30() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound30", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound34() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound34", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound35() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound35", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound36() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound36", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound38() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound38", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound39() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound39", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound4() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound4", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound42() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound42", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound43() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound43", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound45() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound45", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound49() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound49", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound5() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound5", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound50() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound50", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound528() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound528", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound53() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound53", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound54() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound54", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound55() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound55", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound560() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound560", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound563() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound563", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound57() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound57", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound58() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound58", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound6() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound6", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound65() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound65", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound68() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound68", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound7() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound7", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound713() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound713", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound735() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound735", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound8() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound8", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound827() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound827", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound9() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound9", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property sound999() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("sound999", resourceCulture)
                Return obj
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend Shared ReadOnly Property Windows_XP_Hardware_Fail() As System.IO.UnmanagedMemoryStream
            Get
                Dim obj As System.IO.UnmanagedMemoryStream = ResourceManager.GetStream("Windows_XP_Hardware_Fail", resourceCulture)
                Return obj
            End Get
        End Property
    End Class
End Namespace
