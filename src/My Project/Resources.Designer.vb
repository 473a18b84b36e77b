Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SFNET_Example_VS2005___VB.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SYROZA_logo_76x35() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SYROZA_logo_76x35"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
