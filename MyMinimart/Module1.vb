''' <summary>
''' Values the forms share: the database connection, the logged-in user and permits, the shop data
''' for titles and letterheads, the status colours, and the flags one form sets for the next.
''' </summary>
Module Module1
    'ฐานข้อมูล: Setting.txt บรรทัดเดียว "db_path,print_copy" อ่านตอนเริ่มโปรแกรม
    Public strconn As String
    Public db_path As String
    Public print_copy As Integer
    Public program_name As String = "MyMinimart"

    'ข้อมูลร้านค้าจาก datashop
    Public MTname, MTaddress, MTtel, MTfax As String
    Public Bsh_name, Bsh_address, Bsh_tel, Bsh_fax, Bsh_vat_no As String
    Public logo_wide As Integer
    Public pro_client As Boolean = False
    Public PicPath As String
    Public copyID As String = "0"

    'การลงทะเบียนโปรแกรม
    Public serial_program As String = ""
    Public software_full As Boolean = False

    'สีแถวตามสถานะงานซ่อม จากตาราง setting
    Public rgb11, rgb12, rgb13, rgb21, rgb22, rgb23, rgb31, rgb32, rgb33 As String
    Public rgb41, rgb42, rgb43, rgb51, rgb52, rgb53 As String

    'ผู้ใช้งาน
    Public login_id, login_name As String
    Public permit_product, permit_member, permit_return, permit_cost, permit_nouse As String

    'ค่าที่ส่งต่อระหว่างฟอร์ม
    Public member_address As String
    Public copy_type As String
    Public Header_Vat_Bill As String
    Public ref_no As String
    Public row_sale As Integer
    Public add_from_sale As Boolean
    Public Tcus_id_pic As String
    Public Auto_code As String
    Public Mqty_copy As Integer
    Public refix1, refix2, refix3, regive1, regive2, regive3 As String
    Public Product_Inuse, Dataman_Inuse, Brand_Inuse, ClaimPro_Inuse, ClaimAdd_Inuse As Boolean
    Public Member_Inuse, Product_inStock_Inuse As Boolean

    Public Function CheckDigitOnly(ByVal key_ascii As Integer) As Boolean
        ' True means the key is rejected. Only digits and 8, 13 and 46 pass through.
        If (key_ascii < 48 OrElse key_ascii > 57) AndAlso key_ascii <> 8 AndAlso key_ascii <> 13 AndAlso key_ascii <> 46 Then
            Return True
        End If
        Return False
    End Function

End Module
