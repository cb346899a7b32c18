Namespace My.Resources

    ''' <summary>
    ''' The images of My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Calculator_Display_Tall() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Calculator_Display_Tall"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Question_Icon_Black() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Question_Icon_Black"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
