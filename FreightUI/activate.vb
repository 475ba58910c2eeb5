' Activates the application from a 19-character key typed into txtCode. The key has its dashes
' removed and is decrypted through regAccess. Its first six characters must include M, O, N, T and
' H, and the number from index 7 on must lie between 1 and 98. btnOK_Click asks conn which
' settings store is in use: for "XMLFile" it hands off to XMLActivate, which edits and saves the
' AppSettings nodes in fren.mgf, and otherwise it writes the same values through regAccess.SetKey.
' Both paths reject a key equal to the stored _GK, set the shared ApplicationKey, UsageMonths and
' GeneratedKey, and rewrite the marker file under 2084 when it exists.
Imports System.IO
Imports System.Xml
Imports LansaVex

Public Class activate

    ''' <summary>
    ''' Returns True only when the key passes and the marker file under 2084 exists and is
    ''' rewritten. A reused key leaves through Exit Function with the default False. A passing key
    ''' with no marker file is still saved but also returns False, so btnOK_Click shows no
    ''' "Enjoy!!".
    ''' </summary>
    Private Function XMLActivate() As Boolean
        ' The file is opened and its nodes looked up before the Try, so a missing file throws out
        ' of this function to btnOK_Click.
        Dim xmlDoc As XPath.XPathDocument = New XPath.XPathDocument(AppDir & "\SFO\fren.mgf")
        Dim xmlNav As XPath.XPathNavigator = xmlDoc.CreateNavigator()
        Dim xiter As XPath.XPathNodeIterator = xmlNav.Select("AppSettings")
        Dim objXX As XmlDocument = New XmlDocument
        ' The AppSettings XML is reloaded into an XmlDocument so its nodes can be edited and
        ' written back to the same path.
        objXX.LoadXml(xiter.Current.OuterXml)
        Dim objServer As XmlNode = objXX.SelectSingleNode("AppSettings/_LD")
        Dim objWatch As XmlNode = objXX.SelectSingleNode("AppSettings/_BD")
        Dim objReg As XmlNode = objXX.SelectSingleNode("AppSettings/_GK")
        Dim objComp As XmlNode = objXX.SelectSingleNode("AppSettings/_RTU")
        Dim objShow As XmlNode = objXX.SelectSingleNode("AppSettings/_FD")
        Dim objNS As XmlNode = objXX.SelectSingleNode("AppSettings/_NS")
        Dim objDL As XmlNode = objXX.SelectSingleNode("AppSettings/_UD")
        Dim dtformat As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("en-GB")
        Try
            lstInfo.Items.Clear()
            ' Dashes are stripped only for decrypting; GeneratedKey keeps the typed text with
            ' dashes, and that form is what gets stored in _GK and compared later.
            ApplicationKey = regAccess.Decrypt(txtCode.Text.Replace("-", ""))
            ' Substring(7) takes everything from the eighth character on. A decrypted string of
            ' seven characters or fewer, or a non-numeric remainder, throws into the Catch that
            ' returns False.
            UsageMonths = CInt(ApplicationKey.Substring(7))
            GeneratedKey = txtCode.Text

            Dim NUMMonths As Integer = CInt(ApplicationKey.Substring(7))

            ' Only indexes 0 to 5 are split into single letters, so index 6 is examined by neither
            ' test.
            Dim chkBit = ApplicationKey.Substring(0, 6).ToUpper
            Dim arBits As New ArrayList
            For I As Integer = 0 To Len(chkBit) - 1
                arBits.Add(chkBit.Substring(I, 1))
            Next
            ' Decrypts the stored _GK and compares it with the raw typed text, dashes included, so
            ' re-entering the key saved below is caught.
            If regAccess.Decrypt(objReg.InnerXml) = txtCode.Text Then
                lstInfo.Items.Add("Key Already Used")
                lstInfo.Items.Add("Contact Vendor For Another Key")
                Exit Function
            ElseIf ((arBits.Contains("M") And arBits.Contains("O") And arBits.Contains("N") _
                        And arBits.Contains("T") And arBits.Contains("H")) And (NUMMonths < 99 _
                        And NUMMonths > 0)) Then
                ' Reached when all five letters appear in any order and 0 < NUMMonths < 99. For
                ' example, "12" passes, while "0" or "99" fall to the invalid-key branch.
                objReg.InnerXml = regAccess.Encrypt(GeneratedKey)

                ' Each value is encrypted before it goes into its node, and the dates use the
                ' current culture's short date form.
                objWatch.InnerXml = regAccess.Encrypt(Now.ToShortDateString)
                objComp.InnerXml = regAccess.Encrypt(compName)
                objDL.InnerXml = regAccess.Encrypt(CStr(0))
                objServer.InnerXml = regAccess.Encrypt(Now.ToShortDateString)
                objNS.InnerXml = regAccess.Encrypt("False")
                objXX.Save(AppDir & "\SFO\fren.mgf")
                lstInfo.Items.Add("Application Successfully Activated")
                MainForm1.krbtnActivate.Visible = False

                btnOK.Enabled = False
                Try
                    ' The marker is only rewritten, never created, and any failure writing it is
                    ' swallowed, so the settings already saved stand.
                    If File.Exists(AppDir & "\2084\msac_76.dll") = True Then
                        Dim stwreg As StreamWriter = File.CreateText(AppDir & "\2084\msac_76.dll")
                        stwreg.Write(regAccess.Encrypt("Activated"))
                        stwreg.Close()
                        Return True
                    End If
                Catch exz As Exception

                End Try
            Else
                lstInfo.Items.Add("Key Is Not Valid !!")
                lstInfo.Items.Add("Please Check And Retry")
                Return False
            End If
        Catch es As Exception
            Return False
        End Try
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim co As New conn
        Dim stypeD As String = co.ConnSource()
        ' Only the exact string "XMLFile" takes the XML path; any other value uses regAccess.
        If stypeD = "XMLFile" Then
            If XMLActivate() = True Then
                lstInfo.Items.Add("Enjoy!!")
            End If
            Exit Sub
        Else
            Try
                lstInfo.Items.Clear()
                ApplicationKey = regAccess.Decrypt(txtCode.Text.Replace("-", ""))
                UsageMonths = CInt(ApplicationKey.Substring(7))
                GeneratedKey = txtCode.Text

                Dim NUMMonths As Integer = CInt(ApplicationKey.Substring(7))

                Dim chkBit = ApplicationKey.Substring(0, 6).ToUpper
                Dim arBits As New ArrayList
                For I As Integer = 0 To Len(chkBit) - 1
                    arBits.Add(chkBit.Substring(I, 1))
                Next
                ' Compared with the typed text, dashes included, which is the form written to _GK
                ' below.
                If CStr(regAccess.GetKeyValue("AppSettings", "_GK")) = txtCode.Text Then
                    lstInfo.Items.Add("Key Already Used")
                    lstInfo.Items.Add("Contact Vendor For Another Key")
                    Exit Sub
                ElseIf ((arBits.Contains("M") And arBits.Contains("O") And arBits.Contains("N") _
                            And arBits.Contains("T") And arBits.Contains("H")) And (NUMMonths < 99 _
                            And NUMMonths > 0)) Then
                    ' Writes the same settings as the XML path, one key at a time, instead of
                    ' saving a single file.
                    regAccess.SetKey("AppSettings", "_GK", GeneratedKey)
                    regAccess.SetKey("AppSettings", "_BD", Now.ToShortDateString)
                    regAccess.SetKey("AppSettings", "_RTU", compName)
                    regAccess.SetKey("AppSettings", "_UD", 0)
                    regAccess.SetKey("AppSettings", "_LD", Now.ToShortDateString)
                    regAccess.SetKey("AppSettings", "_NS", "False")
                    regAccess.SetKey("AppSettings", "_UD", 0)
                    lstInfo.Items.Add("Application Successfully Activated")
                    MainForm1.krbtnActivate.Visible = False

                    btnOK.Enabled = False
                    Try
                        If File.Exists(AppDir & "\2084\msac_76.dll") = True Then
                            Dim stwreg As StreamWriter = File.CreateText(AppDir & "\2084\msac_76.dll")
                            stwreg.Write(regAccess.Encrypt("Activated"))
                            stwreg.Close()
                        End If
                    Catch exz As Exception

                    End Try
                Else
                    lstInfo.Items.Add("Key Is Not Valid !!")
                    lstInfo.Items.Add("Please Check And Retry")
                    Exit Sub
                End If
            Catch es As Exception
                ' Any failure in decrypting or parsing the key, including a non-numeric month
                ' part, ends here with a message box instead of list entries.
                MsgBox("Invalid Entry", MsgBoxStyle.Critical, "Invalid Key Error")
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCode.TextChanged
        ' Enables OK once exactly 19 characters are present, dashes counted; the non-empty test is
        ' already implied by the length.
        If txtCode.Text <> "" And Len(txtCode.Text) = 19 Then
            btnOK.Enabled = True
        End If
    End Sub

    Private Sub txtCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCode.KeyPress
        ' KeyPress fires before the typed character is added, so this sees the previous text, and
        ' TextChanged covers the final length.
        If txtCode.Text <> "" And Len(txtCode.Text) = 19 Then
            btnOK.Enabled = True
        End If
    End Sub
End Class
