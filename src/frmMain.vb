' Generates a password from cryptographic random bytes and shows it in txtPass. SelectNum turns
' the checked radio button into a range size and first character code, and MakePass draws
' NumUpDown.Value characters from that range. Other handlers close the form, show Form2 modally or
' open a web page.
Option Strict Off
Option Explicit On
Imports System.Security.Cryptography

Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        rbtnAll.Checked = True    'sets default option to all
    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        SelectNum()
    End Sub

    ''' <summary>
    ''' Each option gives a range size and its first character code: 'a', 'A', '0', or '!' for all.
    ''' </summary>
    Private Sub SelectNum()
        If rbtnLower.Checked = True Then
            MakePass(26, 97)
        End If
        If rbtnUpper.Checked = True Then
            MakePass(26, 65)
        End If
        If rbtnNums.Checked = True Then
            MakePass(10, 48)
        End If
        If rbtnAll.Checked = True Then
            MakePass(94, 33)
        End If

    End Sub

    Private Sub MakePass(ByVal count As Integer, ByVal offset As Integer)
        Dim n, i As Integer
        Dim pass As String = ""
        Dim rng As RandomNumberGenerator = RandomNumberGenerator.Create()
        ' Four bytes, exactly what ToUInt32 reads.
        Dim buf(3) As Byte
        ' A length of zero skips the loop and leaves txtPass empty.
        For i = 1 To NumUpDown.Value
            rng.GetBytes(buf)
            ' For all, 200 Mod 94 = 12, plus 33 gives 45, '-'; results span codes 33 to 126.
            n = CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(count))
            n += offset
            pass &= ChrW(n)
        Next i
        rng.Dispose()

        txtPass.Text = pass
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim ie As SHDocVw.InternetExplorer = New SHDocVw.InternetExplorer
        ie.Visible = True
        Call ie.Navigate("http://www.regnow.com/trialware/download/Download_speedupmypctrial.exe?item=7042-17&affiliate=AFFILIATE_ID")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnabout.Click
        Dim F2 As New Form2
        F2.ShowDialog()


    End Sub
End Class
