Option Strict On
Option Explicit On

Namespace My.Resources

    'Each image of the program's art that is not in the sources is the blank placeholder blank.png.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MyMinimart.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Padlock_User_Control_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Padlock_User_Control_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property addproduct() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("addproduct", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property barcode() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("barcode", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bgbttn3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bgbttn3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bgmain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bgmain", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bgmain2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bgmain2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bgmenu() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bgmenu", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bgquasato_login() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bgquasato_login", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property box_new() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("box_new", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property branch_element_new() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("branch_element_new", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calendar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calendar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cart_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cart_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property closepanel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closepanel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cus_group() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cus_group", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disk_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disk_blue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_edit", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_error() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_error", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document_ok() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document_ok", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property full_basket_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("full_basket_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property key1_preferences() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key1_preferences", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property money2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("money2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ordering_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ordering_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ordering_321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ordering_321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property package_download_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("package_download_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property packing_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("packing_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pic", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property printer2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("printer2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sales_by_payment_method_rep_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sales_by_payment_method_rep_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sales_by_payment_method_rep_321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sales_by_payment_method_rep_321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sales_report_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sales_report_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property text_find() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("text_find", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property titlebg3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("titlebg3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watch() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watch", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
