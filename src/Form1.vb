Public Class Form1
    Private Declare Sub GetDiskSerialNumber1 Lib "jydisk" (ByVal drive As Byte, ByRef pout As Byte, ByRef poutsize As Integer)
    Private Declare Sub DoReg Lib "jydisk" (ByVal userid() As Byte, ByVal useridsize As Integer, ByVal regid() As Byte, ByVal regidsize As Integer)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim szout(200) As Byte
        Dim poutsize As Integer = 0
        Dim drive, serial As String
        drive = Microsoft.VisualBasic.Left(TextBox1.Text, 1)
        ' Passing szout(0) ByRef hands the native call the start of the 201-byte buffer. An empty
        ' drive box makes Asc throw.
        GetDiskSerialNumber1(CByte(Asc(drive)), szout(0), poutsize)
        serial = System.Text.Encoding.ASCII.GetString(szout)
        TextBox2.Text = poutsize & ":" & Trim(serial)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim szuser(), szreg() As Byte
        Dim userid, regid As String
        Dim userlen, reglen As Integer

        userid = TextBox3.Text
        szuser = System.Text.Encoding.ASCII.GetBytes(userid)
        ' ASCII encoding yields one byte per character, so the character count equals the byte
        ' count sent.
        userlen = userid.Length

        regid = TextBox4.Text
        szreg = System.Text.Encoding.ASCII.GetBytes(regid)
        reglen = regid.Length
        DoReg(szuser, userlen, szreg, reglen)
    End Sub
End Class
