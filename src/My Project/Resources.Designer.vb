Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the form's images.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("interChat.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property baro2_copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("baro2_copy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ebuddy_3_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ebuddy_3_"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property img_33742_microsoft_windows_live_logo_450x360() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("img_33742_microsoft_windows_live_logo_450x360"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property interchat_logo_transpent1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("interchat_logo_transpent1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property n_1234209334_facebook_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("n_1234209334_facebook_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Untitled_3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Untitled_3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
