Option Strict On
Option Explicit On


''' <summary>
''' All members are Shared and the class is Friend, so callers in this assembly read resources as
''' Resources.heart and never need an instance.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class Resources

    ''' <summary>
    ''' Holds the one manager that every property below goes through; it stays Nothing until the
    ''' ResourceManager getter first runs.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Nothing means lookups use the current thread's UI culture.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    ''' <summary>
    ''' The instance constructor only runs the Object constructor; no member here reads instance
    ''' state, so creating an object adds nothing.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Advanced browsability hides this member from default IntelliSense lists, though code can
    ''' still call it.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Created on first use and then reused. The base name must match the embedded resource
            ' name, or every lookup below throws MissingManifestResourceException.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The resources are read from the assembly that defines this class. For a culture
                ' such as fr-FR, a lookup tries fr-FR, then fr, then the neutral resources, using
                ' satellite assemblies where they exist.
                resourceMan = New Global.System.Resources.ResourceManager("TestShapeControl.Resources", GetType(Resources).Assembly)
            End If
            ' Later calls skip the creation above and return this same cached manager.
            Return resourceMan
        End Get
    End Property

    ''' <summary>
    ''' Callers set this before reading any image or string to get one language regardless of the
    ''' thread; setting it back to Nothing restores the thread's UI culture.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Returns Nothing until something assigns a culture, matching the default described on
            ' the field.
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Applies to every later lookup through these properties. It does not change the
            ' thread's own culture.
            resourceCulture = value
        End Set
    End Property

    ''' <summary>
    ''' Every image property below follows this pattern: look the key up with the chosen culture,
    ''' then cast the result to Bitmap.
    ''' </summary>
    Friend Shared ReadOnly Property butterfly() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("butterfly", resourceCulture)
            ' A missing key gives Nothing here, not an exception. A resource of another type makes
            ' CType throw InvalidCastException.
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property camshape() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("camshape", resourceCulture)
            ' CType of Nothing gives Nothing, which is why a missing key reaches the caller as
            ' Nothing rather than as an error.
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The property name swaps each hyphen in the key for an underscore, since Visual Basic
    ''' identifiers cannot contain hyphens.
    ''' </summary>
    Friend Shared ReadOnly Property Eye_2_512() As System.Drawing.Bitmap
        Get
            ' The key keeps the hyphens that the property name cannot have, so renaming the
            ' resource means changing this string as well.
            Dim obj As Object = ResourceManager.GetObject("Eye-2-512", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property heart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("heart", resourceCulture)
            ' Each lookup goes through ResourceManager, so the first property read also creates
            ' the manager.
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the image properties, strings need no cast, because GetString already returns a
    ''' String.
    ''' </summary>
    Friend Shared ReadOnly Property Hints() As String
        Get
            ' GetString returns Nothing for a missing key and throws InvalidOperationException if
            ' the resource is not a string.
            Return ResourceManager.GetString("Hints", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property lightning() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lightning", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Uses the same string lookup as Hints with a different key, so the culture rules and
    ''' missing-key behaviour match.
    ''' </summary>
    Friend Shared ReadOnly Property Options() As String
        Get
            Return ResourceManager.GetString("Options", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is exactly the property name here, so renaming one side without the other makes the
    ''' lookup return Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property pentagon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pentagon", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' The eight properties photo0 through photo7 differ only in the digit of their key; each one
    ''' reads its own separate resource.
    ''' </summary>
    Friend Shared ReadOnly Property photo0() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo0", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo2", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo3", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo4", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo5", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo6() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo6", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property photo7() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("photo7", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend Shared ReadOnly Property pokystar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pokystar", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Here the underscores are in the key itself, so the property name copies the key without any
    ''' change.
    ''' </summary>
    Friend Shared ReadOnly Property Security_Camera_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Security_Camera_1", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' This name maps each hyphen of the key to an underscore, so the key string below cannot be
    ''' rebuilt from the name.
    ''' </summary>
    Friend Shared ReadOnly Property SIT_Redhill_Close_3_room_63sqm() As System.Drawing.Bitmap
        Get
            ' The key must match the resource name exactly, hyphens included, or the property
            ' returns Nothing.
            Dim obj As Object = ResourceManager.GetObject("SIT-Redhill-Close-3-room-63sqm", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Like the others, this is read again through the manager on each access rather than stored in
    ''' a field of this class.
    ''' </summary>
    Friend Shared ReadOnly Property star() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("star", resourceCulture)
            ' A resource named star that holds something other than a Bitmap fails at this cast
            ' rather than inside GetObject.
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Class
