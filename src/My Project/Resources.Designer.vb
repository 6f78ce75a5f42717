Option Strict On
Option Explicit On

Namespace My.Resources

    'Stark typisierte Ressourcenklasse für die Bilder des Programms (leere Platzhalter).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TalmeRia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property TFZdummy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TFZdummy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wagendummy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Wagendummy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CSMdummy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CSMdummy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fcas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fcas", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoTrassenguide() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoTrassenguide", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CD", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Diskette() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Diskette", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hintergrund_Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hintergrund_Button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICE", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Liste() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Liste", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_Garvario() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo_Garvario", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mülleimer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mülleimer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Neu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Neu", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Signalgrüngrau() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Signalgrüngrau", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property openforedit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("openforedit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
