Option Strict Off
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Reads the program's resources (My Project/Resources.resx, embedded as Resources.resources).
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property toolStripButton1_Image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolStripButton1_Image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toolStripButton2_Image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolStripButton2_Image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toolStripButton3_Image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolStripButton3_Image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toolStripButton4_Image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolStripButton4_Image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
