Namespace My.Resources

    'The project's images, read from My Project/Resources.resx (written by hand: the SDK does not generate it).
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("FamilyBirthdays.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BribeBex() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BribeBex"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grey_tornado() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Grey_tornado"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
