Imports System.Drawing.Imaging
''' <summary>
''' Saves a picture of the repair job's device: the chosen image file is written as JPEG to
''' Picture\&lt;Tcus_id_pic&gt;.jpg beside the program (under PicPath when pro_client is True), the
''' file frmFix.show_pic shows.
''' </summary>
Public Class frmSavePic

    Private Sub frmSavePic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title includes the job number that also names the saved file.
        Me.Text = "บันทึกรูปสินค้า เลขที่ " & Tcus_id_pic
    End Sub

    Private Sub Bbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bbrowse.Click
        ' Setting Tpath raises TextChanged, which loads the preview.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then Tpath.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Tpath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tpath.TextChanged
        Try
            ' Image.FromFile keeps the file locked until it is disposed, so a Bitmap copy is shown
            ' and the original is released.
            Using img As Image = Image.FromFile(Tpath.Text)
                PicShow.Image = New Bitmap(img)
            End Using
        Catch ex As Exception
            ' An unreadable file leaves no preview, so Save then refuses to run.
            PicShow.Image = Nothing
            MsgBox("ไฟล์รูปภาพที่คุณเลือก ไม่สามารถใช้งานได้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End Try
    End Sub

    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        If PicShow.Image Is Nothing Then
            MsgBox("กรุณาเลือกรูปภาพ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
            Exit Sub
        End If
        Dim folder As String
        If pro_client = False Then
            folder = Application.StartupPath & "\Picture"
        Else
            folder = PicPath & "\Picture"
        End If
        Try
            ' CreateDirectory does nothing when the folder already exists.
            IO.Directory.CreateDirectory(folder)
            ' FileMode.Create overwrites any earlier picture for the same job number.
            Using fs As New IO.FileStream(folder & "\" & Tcus_id_pic & ".jpg", IO.FileMode.Create)
                PicShow.Image.Save(fs, ImageFormat.Jpeg)
            End Using
            ' frmFix is refreshed only after the Using block has closed the file, so the new
            ' picture can be read.
            frmFix.show_pic()
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub Bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose.Click
        Me.Close()
    End Sub
End Class
