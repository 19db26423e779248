Namespace My.Resources

    'The project's resources from Resources.resx, looked up by name.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Paper_Book.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Paper_Book_Logo_Small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paper_Book_Logo_Small"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
