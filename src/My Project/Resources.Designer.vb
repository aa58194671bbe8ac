'------------------------------------------------------------------------------
' Strongly typed access to the images in Resources.resx: the shelf images A1…G3
' and nolocation, and the cabinet images A…H.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RenroLor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property A1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("E1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("E2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("E3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nolocation() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nolocation"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property A() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("E"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("H"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
