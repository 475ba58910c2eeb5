' Shows a first-run or database-error message at startup, and when the user confirms, writes a
' fresh settings file and opens the data-connection dialog. The constructor's argument picks the
' message, which is applied when the form loads. OK writes the file under AppDir, then opens
' UIDataConnection modally, and closes this form only after that dialog returns. Exit ends the
' whole application.
Imports System.IO
Imports System.Text
Imports LansaVex.regAccess
Imports System.Xml

Public Class UIInitialForm
    Private val As Char
    Dim windowsfolder As String = System.Environment.SystemDirectory
    Dim mydir As String = "C:\Program Files\Windows"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Only the first character of pval is kept in val, so "12" still counts as "1".
    ''' </summary>
    Sub New(ByVal pval As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        val = pval
    End Sub
    ''' <summary>
    ''' With the parameterless constructor, val stays the null character, so neither branch runs and
    ''' the labels keep their designer text.
    ''' </summary>
    Private Sub displayer()

        If val = "1" Then
            lblText.Text = "Welcome," & Environment.NewLine & _
                                               "It has been detected that this is the first time this application is running on your system." & Environment.NewLine & _
                                               "It is therefore required that you enter the path to the source of data for the application." & Environment.NewLine & _
                                               "Read the users manual for more information on how to do this or contact your vendor." & Environment.NewLine & _
                                               "Thank you."

            'USING THE SECOND INDEX OF THE FILE SO AS TO MEAN MORE INFO
            picPicture.Image = ImageList1.Images(1)
            lblMessage.Text = "First Run"
        ElseIf val = "2" Then
            lblText.Text = "Reasons:" & Environment.NewLine & _
                        "Data Source Path is invalid or machine hosting the database cannot be reached, and would have to be checked." & Environment.NewLine & _
                        "Click ok to change it now. If you see this same message after changing, contact administrator or see vendor for advice." & Environment.NewLine & _
                        "Thank you"
            'USING THE FIRST INDEX OF THE FILE SO AS TO MEAN ERROR
            picPicture.Image = ImageList1.Images(0)
            lblMessage.Text = "Database Error"
        End If

    End Sub

    Private Sub UIInitialForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        displayer()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The file is written before the connection dialog opens, so it exists even if the user
        ' cancels that dialog.
        set_xml_activation_details()

        Dim o As New UIDataConnection
        o.ShowDialog()

        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Stores the same seven values as set_xml_activation_details, but through SetKey instead of
    ''' the XML file.
    ''' </summary>
    Private Sub set_activation_keys()
        SetKey("AppSettings", "_RTU", "False")
        SetKey("AppSettings", "_GK", "XXXX-XXXX-XXXX-XXXX")
        SetKey("AppSettings", "_BD", Now.ToShortDateString)
        ' _FD is today plus 60 days, so it runs two months ahead of _BD and _LD. All three dates
        ' use the current culture's short date format.
        SetKey("AppSettings", "_FD", Now.AddDays(60).ToShortDateString)
        SetKey("AppSettings", "_LD", Now.ToShortDateString)
        SetKey("AppSettings", "_NS", "False")
        SetKey("AppSettings", "_UD", 0)
    End Sub

    Private Sub set_xml_activation_details()
        Dim xmlWriterSetting As XmlWriterSettings = New XmlWriterSettings()
        Dim encoding As UnicodeEncoding = New UnicodeEncoding()

        xmlWriterSetting.Indent = True
        xmlWriterSetting.NewLineOnAttributes = True
        ' XmlWriter.Create replaces any existing file at this path and throws if the SFO folder is
        ' missing.
        Dim xmlWriter As XmlWriter = System.Xml.XmlWriter.Create(AppDir & "\SFO\fren.mgf", xmlWriterSetting)
        xmlWriter.WriteStartDocument()
        xmlWriter.WriteStartElement("AppSettings")

        ' Each value becomes its own child of AppSettings, with its text passed through Encrypt,
        ' in the order _RTU, _GK, _BD, _FD, _LD, _NS, _UD.
        xmlWriter.WriteStartElement("_RTU", "")
        xmlWriter.WriteString(Encrypt("False"))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_GK", "")
        xmlWriter.WriteString(Encrypt("XXXX-XXXX-XXXX-XXXX"))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_BD", "")
        xmlWriter.WriteString(Encrypt(Now.ToShortDateString))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_FD", "")
        xmlWriter.WriteString(Encrypt(Now.AddDays(60).ToShortDateString))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_LD", "")
        xmlWriter.WriteString(Encrypt(Now.ToShortDateString))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_NS", "")
        xmlWriter.WriteString(Encrypt("False"))
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("_UD", "")
        xmlWriter.WriteString(Encrypt(0))
        xmlWriter.WriteEndElement()


        xmlWriter.WriteEndElement()

        xmlWriter.WriteEndDocument()

        ' Close ends the writer and flushes its buffered output; without it the file could be left
        ' incomplete.
        xmlWriter.Close()
    End Sub
End Class
