'Blank placeholder art: each image is a plain single-colour file under src/Resources/, standing in for
'the missing pictures of the title strips, menus, toolbar and picture buttons.
Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("PelnoVex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Close() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minimize() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Minimize"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kuiper_Studio_Logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Kuiper_Studio_Logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenFile() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenFile"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Script() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Script"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ArrowBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArrowBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ArrowForward() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArrowForward"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cut() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cut"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Copy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Copy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paste() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paste"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Select() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Select"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Font() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Font"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RunCode() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RunCode"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refresh"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
