Namespace My.Resources

    ''' <summary>
    ''' The bitmaps of Resources.resx that the form's designer reads.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("kurohige.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property taru() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("taru"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hige() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hige"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hige2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hige2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken01"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ken7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ken7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p02() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p02"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p11"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p21"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p22() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p22"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p31() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p31"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p41() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p41"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p51() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p51"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property p61() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("p61"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
