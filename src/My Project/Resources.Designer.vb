'------------------------------------------------------------------------------
' The project's images, read from My Project\Resources.resx. The art is missing:
' each image is a blank placeholder the size of the control that shows it.
'------------------------------------------------------------------------------

Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Renrinia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Aboutbtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aboutbtn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button0admin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button0admin"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button0clean() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button0clean"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button0help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button0help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button0option() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button0option"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button1admin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button1admin"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button1clean() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button1clean"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button1help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button1help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button1option() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button1option"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre0analyse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre0analyse"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre0cleanning() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre0cleanning"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre0disk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre0disk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre1analyse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre1analyse"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre1cleanning() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre1cleanning"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carre1disk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carre1disk"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Keybtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Keybtn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MCbtn1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MCbtn1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Orderbtnpng() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Orderbtnpng"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Savebtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Savebtn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Softwaresbtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Softwaresbtn"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trash_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trash_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trash_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trash_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chrome_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chrome_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chrome_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chrome_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edge_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edge_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edge_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("edge_2"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
