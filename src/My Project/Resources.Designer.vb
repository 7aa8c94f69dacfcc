Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    'Clase de recursos fuertemente tipados que lee las imágenes de Resources.resx.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("OrganizadorDeFotos.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _continue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_continue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property auto_check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("auto_check", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Icon_2076() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Icon_2076", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property load() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("load", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property load_red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("load_red", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wmploc_0155() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wmploc_0155", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
