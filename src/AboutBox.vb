Public Class AboutBox

    ''' <summary>
    ''' Form1 here is the VB default instance of the main form, so its Location is read without any
    ''' reference being passed in, and the dialog's top-left corner lands on the main form's corner.
    ''' </summary>
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Place it over the main form
        Me.Location = Form1.Location

        '---------------------
        ' Set control values
        '---------------------
        Dim sSWVERAddr_option As Integer = 1    ' 0 = WEB Domain
        ' Label6 shows this version string as written, and the newest changelog entry in LongSW
        ' carries the same number, so the two must be updated together.
        Dim sSWVERLabel As String = "Version 1.06"
        Dim sAppName As String = "Time Converter"
        ' These four strings get a value in both branches of the If below, so none is read before
        ' it is assigned.
        Dim sSWVERAddr As String
        Dim sSWVERAddrSUP As String
        Dim sCopyright As String
        Dim sFullText As String

        ' This changelog is shown for every switch value other than 0.
        Dim LongSW As String = vbCrLf & "This application is Freeware." & vbCrLf & vbCrLf &
                "Changelog [major changes only] " & vbCrLf & vbCrLf &
                "Ver 1.06 - 12/29/2015 - Made current Coordinated Universal Time" & vbCrLf & vbCrLf &
                "Ver 1.05 - 11/25/2015 - Added Offset and made EST default Offset" & vbCrLf & vbCrLf &
                "Ver 1.04 - 11/05/2015 - Added About and Changelog" & vbCrLf & vbCrLf &
                "Ver 1.00 - 02/20/2015 - Base build"

        ' This licence text is shown only when the switch is 0.
        Dim obnobex As String = vbCrLf & "This application is Freeware." & vbCrLf & vbCrLf &
                "1. Grant of License nordatra.com [hereinafter obnobex] grants you a limited non-exclusive license " &
                      "to use the SOFTWARE free of charge.  If you are using the SOFTWARE free of charge under the " &
                      "terms of this Agreement, you are not entitled to any " &
                      "support whatsoever; however, you can try and email us -- we respond time permitting." &
                "" & vbCrLf & vbCrLf &
                "2. Disclaimer of Warranty - THE SOFTWARE IS PROVIDED AS IS WITHOUT WARRANTY " &
                "OF ANY KIND. TO THE MAXIMUM EXTENT PERMITTED BY " &
                "APPLICABLE LAW, obnobex FURTHER DISCLAIMS ALL WARRANTIES, INCLUDING " &
                "WITHOUT LIMITATION ANY IMPLIED WARRANTIES OF MERCHANTABILITY, FITNESS " &
                "FOR A PARTICULAR PURPOSE, AND NONINFRINGEMENT. THE ENTIRE RISK ARISING " &
                "OUT OF THE USE OR PERFORMANCE OF THE PRODUCT AND DOCUMENTATION REMAINS " &
                "WITH RECIPIENT. TO THE MAXIMUM EXTENT PERMITTED BY APPLICABLE LAW, IN NO " &
                "EVENT SHALL obnobex BE LIABLE FOR ANY CONSEQUENTIAL, INCIDENTAL, DIRECT, " &
                "INDIRECT, SPECIAL, PUNITIVE, OR OTHER DAMAGES WHATSOEVER (INCLUDING, " &
                "WITHOUT LIMITATION, DAMAGES FOR LOSS OF BUSINESS PROFITS, BUSINESS " &
                "INTERRUPTION, LOSS OF BUSINESS INFORMATION, OR OTHER PECUNIARY LOSS) " &
                "ARISING OUT OF THIS AGREEMENT OR THE USE OF OR INABILITY TO USE THE PRODUCT, " &
                "EVEN IF obnobex HAS BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGES." &
                "" & vbCrLf & vbCrLf &
                "3. Scope of Grant - You may not reverse engineer, de-compile or disassemble " &
                "the SOFTWARE. obnobex shall retain title and all ownership rights to " &
                "the SOFTWARE. If you request and we send you the source code, this " &
                "paragraph applies: you may modify the source code for yourself, " &
                "your organization, or your non-English language.  However, you are " &
                "not permitted to sell or distribute the modified software (except " &
                "within your company). The intent of this clause is to permit you to " &
                "make modifications you need to use the software; yet preclude someone " &
                "from slightly altering the code and then re-distributing the application " &
                "as their own." & vbCrLf & vbCrLf &
                "4. Copyright - This SOFTWARE is protected by copyright laws and " &
                "international copyright treaties, as well as other intellectual " &
                "property laws and treaties." & vbCrLf & vbCrLf &
                "5. Maintenance - obnobex is not obligated to provide maintenance or updates " &
                "for the SOFTWARE.  However, any maintenance or updates provided by " &
                "obnobex shall be covered by this Agreement." & vbCrLf & vbCrLf &
                "6. Distribution - The SOFTWARE may be freely distributed provided that " &
                "it is not modified and the original archive remains intact with " &
                "all accompanying files, and provided that no fee is charged (except " &
                "for any reasonable fees necessary to cover costs of distribution media). " &
                "The only exceptions are listed in item 3 above, or via email consent " &
                "of the author (which he will grant for reasonable requests)." & vbCrLf & vbCrLf


        If sSWVERAddr_option = 0 Then  'WEB
            sSWVERAddr = "nordatra.com"
            ' CStr on the XML literal returns only the element's text content, so the label shows
            ' the address as plain text with no link markup.
            sSWVERAddrSUP = CStr(<a href="nordatra.com">nordatra.com</a>)
            sCopyright = sSWVERAddrSUP & Chr(169) & " 2015"
            sFullText = obnobex
        Else    ' Email
            sSWVERAddr = "Sam Example"
            ' In this branch sSWVERAddrSUP is used only to build sCopyright, so an empty value
            ' here has no other effect.
            sSWVERAddrSUP = ""
            sCopyright = ""
            ' Only this branch shows the changelog. The licence text in obnobex is still built on
            ' every load, even when it is not shown.
            sFullText = LongSW
        End If

        ' Labels 5 to 8 stack top to bottom in this order, 19 pixels apart (y = 4, 23, 42, 61).
        Label5.Text = sAppName
        Label6.Text = sSWVERLabel
        Label7.Text = sSWVERAddr
        Label8.Text = sCopyright
        ' The box is ReadOnly for the user only, so setting Text from code still works.
        RichTextBox1.Text = sFullText
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Esc also closes the dialog, because this button is the form's CancelButton. After Dispose
    ''' this instance cannot be shown again, so a new AboutBox is needed each time.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' When the form was opened with ShowDialog, Close only hides it and returns control to the
        ' caller. The Dispose call that follows is what frees its window handle and child
        ' controls.
        Me.Close()
        ' This call is the last use of the instance, so nothing after the click handler should
        ' touch the form or its controls.
        Me.Dispose()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
