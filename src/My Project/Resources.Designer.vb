Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("NASA_AstronomyPictureOfTheDay.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property icons8_play_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_play_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_erase_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_erase_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_info_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_info_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_opened_folder_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_opened_folder_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_website_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_website_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_compress_24px_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_compress_24px_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_enlarge_24px_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_enlarge_24px_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_share_36px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_share_36px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_twitter_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_twitter_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_reddit_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_reddit_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_facebook_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_facebook_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_pinterest_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_pinterest_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_telegram_app_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_telegram_app_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_tumblr_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_tumblr_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_linkedin_circled_24px() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_linkedin_circled_24px"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icons8_circled_envelope_24px_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icons8_circled_envelope_24px_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover_midi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover_midi"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
