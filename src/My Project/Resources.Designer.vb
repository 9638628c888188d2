' My.Resources over Resources.resx, in the shape that the resource designer generates.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("synolor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function Bitmap(name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property NewFile_6276() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("NewFile_6276")
            End Get
        End Property

        Friend ReadOnly Property Open_6529() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("Open_6529")
            End Get
        End Property

        Friend ReadOnly Property Information_blue_6227_16x16_exp() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("Information_blue_6227_16x16_exp")
            End Get
        End Property

        Friend ReadOnly Property Save_6530() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("Save_6530")
            End Get
        End Property

        Friend ReadOnly Property Close_16xLG() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("Close_16xLG")
            End Get
        End Property

        Friend ReadOnly Property DynamicHelp_5659() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("DynamicHelp_5659")
            End Get
        End Property

        Friend ReadOnly Property UniqueKey_8270() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("UniqueKey_8270")
            End Get
        End Property

        Friend ReadOnly Property PrintPreviewDialogControl_699() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("PrintPreviewDialogControl_699")
            End Get
        End Property

        Friend ReadOnly Property Print_11009() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("Print_11009")
            End Get
        End Property

        Friend ReadOnly Property se_eks12() As Global.System.Drawing.Bitmap
            Get
                Return Bitmap("se_eks12")
            End Get
        End Property
    End Module
End Namespace
