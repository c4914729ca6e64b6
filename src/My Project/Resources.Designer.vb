' The program's own resources: a blank placeholder image stands for each picture the forms use.
Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("dralerix.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Add_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Add_16x16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Check"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DETAIL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DETAIL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Email() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Email"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICON_FIND() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICON_FIND"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICON_PLUG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICON_PLUG"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICON_SAVE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICON_SAVE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICON_SEARCH() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICON_SEARCH"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ICON_SORT() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ICON_SORT"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Order() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Order"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SAVE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SAVE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sign_Error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sign_Error"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 删除() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("删除"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 漂流瓶() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("漂流瓶"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 猛击() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("猛击"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 纸飞机放日志() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("纸飞机放日志"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 编辑() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("编辑"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 已锁定() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("已锁定"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 发邮件() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("发邮件"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
