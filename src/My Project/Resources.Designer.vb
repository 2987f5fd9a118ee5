' The project's resources: the strings are in Resources.resx; img_Arrow is missing art, a blank
' placeholder image.
Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("GalriRo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property UnsavedChanges() As String
            Get
                Return ResourceManager.GetString("UnsavedChanges", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QuestionSave() As String
            Get
                Return ResourceManager.GetString("QuestionSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property txtCloseTab() As String
            Get
                Return ResourceManager.GetString("txtCloseTab", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property txtWarning() As String
            Get
                Return ResourceManager.GetString("txtWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CloseDoc() As String
            Get
                Return ResourceManager.GetString("CloseDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Question() As String
            Get
                Return ResourceManager.GetString("Question", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CloseQ() As String
            Get
                Return ResourceManager.GetString("CloseQ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CloseQ2() As String
            Get
                Return ResourceManager.GetString("CloseQ2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CloseQTitle() As String
            Get
                Return ResourceManager.GetString("CloseQTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strFieldSeparator() As String
            Get
                Return ResourceManager.GetString("strFieldSeparator", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strNoData() As String
            Get
                Return ResourceManager.GetString("strNoData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strRadarInitConnection() As String
            Get
                Return ResourceManager.GetString("strRadarInitConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strRadarInitConnectionEnd() As String
            Get
                Return ResourceManager.GetString("strRadarInitConnectionEnd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strSelectTarget() As String
            Get
                Return ResourceManager.GetString("strSelectTarget", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property strUDP() As String
            Get
                Return ResourceManager.GetString("strUDP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property img_Arrow() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

    End Module

End Namespace
