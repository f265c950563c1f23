Imports System.Data.OleDb
Imports System.IO

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Before frmLogin opens: reads Setting.txt ("db_path,print_copy", written by frmDatashop),
        ''' builds strconn, and loads the shop's name, address, phone and fax and the five status
        ''' colours from the database.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            load_setting()
        End Sub

        Public Shared Sub load_setting()
            Dim startup As String = System.Windows.Forms.Application.StartupPath
            ' Trim drops the trailing newline before splitting. The file needs at least two
            ' comma-separated fields; with fewer, setting(1) throws outside the Try and startup
            ' stops. For example, "shop.mdb,2" gives db_path "shop.mdb" and print_copy 2.
            Dim setting() As String = File.ReadAllText(startup & "\Setting.txt").Trim.Split(","c)
            db_path = setting(0)
            print_copy = CInt(setting(1))
            copyID = print_copy.ToString
            ' A bare file name has an empty directory part, so it is resolved against the
            ' program's startup folder.
            If Path.GetDirectoryName(db_path) = "" Then db_path = Path.Combine(startup, db_path)
            strconn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db_path
            ' PicPath is taken after that resolution, so pictures are looked for in the database's
            ' own folder.
            PicPath = Path.GetDirectoryName(db_path)
            pro_client = False
            ' logo_wide is set only when logo.JPG exists. Otherwise it keeps its earlier value,
            ' which is 0 on first start.
            If File.Exists(startup & "\logo.JPG") Then
                Using logo As Image = Image.FromFile(Path.Combine(startup, "logo.JPG"))
                    ' Pixel width divided by DPI gives inches, and times 100 gives hundredths of
                    ' an inch, plus a 10 margin. For example, 300 px at 96 dpi gives 312.5, CInt
                    ' rounds it to 312, and the result is 322. A DPI of 0 falls back to 96.
                    logo_wide = CInt(logo.Width / If(logo.HorizontalResolution > 0, logo.HorizontalResolution, 96) * 100) + 10
                End Using
            End If
            ' This connection is local to this method and is separate from the ones the forms
            ' hold.
            Dim Conn As New OleDbConnection
            Dim Cmd As New OleDbCommand
            Dim Dr As OleDbDataReader
            ' Any failure while opening or reading, such as a missing file, table or column, is
            ' swallowed. Globals read before the failure keep their values and the rest stay
            ' unset.
            Try
                Conn.ConnectionString = strconn
                Conn.Open()
                With Cmd
                    .CommandType = CommandType.Text
                    .Connection = Conn
                    .CommandText = "Select * From datashop"
                    Dr = .ExecuteReader
                    ' Only the first datashop row is read. With an empty table the MT fields stay
                    ' Nothing.
                    If Dr.Read Then
                        MTname = Dr("sh_name").ToString
                        MTaddress = Dr("sh_address").ToString
                        MTtel = Dr("sh_tel").ToString
                        MTfax = Dr("sh_fax").ToString
                    End If
                    Dr.Close()
                    ' The first reader must be closed before this one runs, because the OleDb
                    ' connection serves one open reader at a time.
                    .CommandText = "Select * From setting"
                    Dr = .ExecuteReader
                    ' Each of the five colours is stored as three text parts and kept as strings.
                    If Dr.Read Then
                        rgb11 = Dr("rgb11").ToString : rgb12 = Dr("rgb12").ToString : rgb13 = Dr("rgb13").ToString
                        rgb21 = Dr("rgb21").ToString : rgb22 = Dr("rgb22").ToString : rgb23 = Dr("rgb23").ToString
                        rgb31 = Dr("rgb31").ToString : rgb32 = Dr("rgb32").ToString : rgb33 = Dr("rgb33").ToString
                        rgb41 = Dr("rgb41").ToString : rgb42 = Dr("rgb42").ToString : rgb43 = Dr("rgb43").ToString
                        rgb51 = Dr("rgb51").ToString : rgb52 = Dr("rgb52").ToString : rgb53 = Dr("rgb53").ToString
                    End If
                    Dr.Close()
                End With
                Conn.Close()
            Catch ex As Exception
                ' frmLogin opens the connection again and reports the failure.
            End Try
        End Sub

    End Class

End Namespace
