'------------------------------------------------------------------------------
' My.Resources: the resources of My Project\Resources.resx.
' kakao_1000 is a blank placeholder for the KakaoPay QR picture.
'------------------------------------------------------------------------------

Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PeldaVik.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property kakao_1000() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kakao_1000"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
