Namespace My.Resources

    ''' <summary>
    ''' The project's resources, read from "My Project/Resources.resx".
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Money_Calculator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The gear image on Form1's settings button.
        ''' </summary>
        Friend ReadOnly Property icons8_settings_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_settings_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
