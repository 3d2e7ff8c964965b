Namespace My.Resources

    ''' <summary>
    '''   The images of Resources.resx, read by the forms' designer files.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("iBrowser.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetImage(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property amazon() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("amazon")
            End Get
        End Property

        Friend ReadOnly Property apple() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("apple")
            End Get
        End Property

        Friend ReadOnly Property blogger() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("blogger")
            End Get
        End Property

        Friend ReadOnly Property digg() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("digg")
            End Get
        End Property

        Friend ReadOnly Property dropbox() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("dropbox")
            End Get
        End Property

        Friend ReadOnly Property ebay() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("ebay")
            End Get
        End Property

        Friend ReadOnly Property facebook() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("facebook")
            End Get
        End Property

        Friend ReadOnly Property flickr() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("flickr")
            End Get
        End Property

        Friend ReadOnly Property google() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("google")
            End Get
        End Property

        Friend ReadOnly Property imdb() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("imdb")
            End Get
        End Property

        Friend ReadOnly Property myspace() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("myspace")
            End Get
        End Property

        Friend ReadOnly Property skype() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("skype")
            End Get
        End Property

        Friend ReadOnly Property tumble() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("tumble")
            End Get
        End Property

        Friend ReadOnly Property twitter() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("twitter")
            End Get
        End Property

        Friend ReadOnly Property vimeo() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("vimeo")
            End Get
        End Property

        Friend ReadOnly Property wikipedia() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("wikipedia")
            End Get
        End Property

        Friend ReadOnly Property wordpress() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("wordpress")
            End Get
        End Property

        Friend ReadOnly Property youtube() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("youtube")
            End Get
        End Property

        Friend ReadOnly Property cloud() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("cloud")
            End Get
        End Property

        Friend ReadOnly Property back() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("back")
            End Get
        End Property

        Friend ReadOnly Property forward() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("forward")
            End Get
        End Property

        Friend ReadOnly Property _stop() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("stop")
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("home")
            End Get
        End Property

        Friend ReadOnly Property print() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("print")
            End Get
        End Property

        Friend ReadOnly Property go() As Global.System.Drawing.Bitmap
            Get
                Return GetImage("go")
            End Get
        End Property
    End Module
End Namespace
