' Shows a FAQ read from an XML file next to the application. On load, header labels are filled
' from faq/information, and the list box gets one entry per faq/section title, in document order.
' Selecting an entry shows the contents of the section whose ID matches the selected index. The
' parsed document is kept in a field, so loading must run before selection reads it. The print
' button and menu item open a companion PDF.
Imports System.Resources
Imports System.Xml

Public Class FrmFAQ
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

   
#End Region
    Dim XmlDoc As New XmlDocument

    Private Sub FrmFAQ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim StrFAQXMLFile As String
        StrFAQXMLFile = Application.StartupPath
        ' A trailing \bin is trimmed, so C:\App\bin becomes C:\App and the file is read from
        ' C:\App\XMLFAQ.xml; the match is case-sensitive.
        If StrFAQXMLFile.EndsWith("\bin") Then
            StrFAQXMLFile = StrFAQXMLFile.Substring(0, StrFAQXMLFile.LastIndexOf("\bin"))
        End If
        StrFAQXMLFile = StrFAQXMLFile & "\XMLFAQ.xml"
        ' A missing or malformed file throws here, and nothing below runs.
        XmlDoc.Load(StrFAQXMLFile)

        Dim Information, InformationItem, Section As XmlNode
        Dim InformationList As Xml.XmlNodeList
        Dim SectionList As Xml.XmlNodeList

        InformationList = XmlDoc.SelectNodes("faq/information")

        For Each Information In InformationList
            For Each InformationItem In Information.ChildNodes
                If InformationItem.Name = "Title" Then
                    lblTitle.Text = InformationItem.InnerText
                End If
                If InformationItem.Name = "LastUpdated" Then
                    lblLastUpdate.Text = InformationItem.InnerText
                End If
                If InformationItem.Name = "copyright" Then
                    lblCopyright.Text = InformationItem.InnerText
                End If
            Next
        Next

        SectionList = XmlDoc.SelectNodes("faq/section")

        ' List position follows document order, which the selection handler relies on when
        ' matching IDs.
        For Each Section In SectionList
            For Each SectionItem As XmlNode In Section.ChildNodes
                If SectionItem.Name = "title" Then
                    LstFaq.Items.Add(SectionItem.InnerText)
                End If
            Next
        Next


    End Sub

    Private Sub LstFaq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstFaq.SelectedIndexChanged
        Dim SectionList As Xml.XmlNodeList
        SectionList = XmlDoc.SelectNodes("faq/section")
        Dim Section As XmlNode
        Dim bSelected As Boolean
        For Each Section In SectionList
            bSelected = False
            For Each SectionItem As XmlNode In Section.ChildNodes
                If SectionItem.Name = "ID" Then
                    ' The ID text must equal the 0-based list index, so the third entry needs ID
                    ' 2. Contents count only if they come after the ID within the same section.
                    If SectionItem.InnerText = CStr(LstFaq.SelectedIndex) Then
                        bSelected = True
                    End If
                End If
                If SectionItem.Name = "contents" And bSelected = True Then
                    txtFaq.Text = SectionItem.InnerText
                End If
            Next
        Next
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmFAQ_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click, MenuItem1.Click
        Dim FAQPDFFilePath As String

        FAQPDFFilePath = Application.StartupPath
        If FAQPDFFilePath.EndsWith("\bin") Then
            FAQPDFFilePath = FAQPDFFilePath.Substring(0, FAQPDFFilePath.LastIndexOf("\bin"))
        End If
        FAQPDFFilePath = FAQPDFFilePath & "\CSCInstructions.pdf"

        Try
            ' Mono's Process.Start opens no document: on Unix the desktop's opener takes the PDF.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Backslashes become slashes, and the path is quoted so that spaces stay inside
                ' one argument.
                System.Diagnostics.Process.Start("xdg-open", """" & FAQPDFFilePath.Replace("\", "/") & """")
            Else
                System.Diagnostics.Process.Start(FAQPDFFilePath)
            End If

        Catch ex As Exception
            ' Any failure to start the process lands here, including a missing PDF.
            MsgBox("Error Returned opening FAQ PDF file, this file requires ADOBE Reader.", , "FAQ PDF")
            Exit Sub
        End Try

      End Sub
End Class
