Option Strict On
Option Explicit On



<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Partial Friend Class Textkorr
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
        InitializeComponent()
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Bribetec.Textkorr", GetType(Textkorr).Assembly)
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property ListView1_Locked() As Boolean
        Get
            Dim obj As Object = ResourceManager.GetObject("ListView1.Locked", resourceCulture)
            Return CType(obj,Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property OpenFileDialog1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("OpenFileDialog1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PageSetupDialog1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("PageSetupDialog1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PrintDialog1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("PrintDialog1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PrintDocument1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("PrintDocument1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PrintPreviewDialog1_Icon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("PrintPreviewDialog1.Icon", resourceCulture)
            return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PrintPreviewDialog1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("PrintPreviewDialog1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
    
    Friend Shared ReadOnly Property SaveFileDialog1_TrayLocation() As System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("SaveFileDialog1.TrayLocation", resourceCulture)
            return CType(obj,System.Drawing.Point)
        End Get
    End Property
End Class
