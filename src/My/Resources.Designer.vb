Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BlobBuddy.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BOARDTEMP() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BOARDTEMP"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cursor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cursor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property darkbg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("darkbg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HIGHSCORE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HIGHSCORE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mashbutton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mashbutton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mushbutton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mushbutton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property remove() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("remove"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property run() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("run"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SCORE2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SCORE2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sing() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sing"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SKIP() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SKIP"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stopsing() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stopsing"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property telbevio7611() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("telbevio7611"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
