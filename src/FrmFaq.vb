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
        ' Only a path ending exactly in "\bin" is trimmed. For example, C:\App\bin reads
        ' C:\App\XMLFAQ.xml.
        If StrFAQXMLFile.EndsWith("\bin") Then
            StrFAQXMLFile = StrFAQXMLFile.Substring(0, StrFAQXMLFile.LastIndexOf("\bin"))
        End If
        StrFAQXMLFile = StrFAQXMLFile & "\XMLFAQ.xml"
        ' A missing or malformed file throws out of Load, with no handler.
        XmlDoc.Load(StrFAQXMLFile)

        Dim XmlItem, XmlItem1, XmlItem2 As XmlNode
        Dim XmlList As Xml.XmlNodeList
        Dim XmlList1 As Xml.XmlNodeList

        XmlList = XmlDoc.SelectNodes("faq/information")

        For Each XmlItem In XmlList
            For Each XmlItem1 In XmlItem.ChildNodes
                If XmlItem1.Name = "Title" Then
                    lblTitle.Text = XmlItem1.InnerText
                End If
                If XmlItem1.Name = "LastUpdated" Then
                    lblLastUpdate.Text = XmlItem1.InnerText
                End If
                If XmlItem1.Name = "copyright" Then
                    lblCopyright.Text = XmlItem1.InnerText
                End If
            Next
        Next

        XmlList1 = XmlDoc.SelectNodes("faq/section")

        For Each XmlItem2 In XmlList1
            For Each XmlItem3 As XmlNode In XmlItem2.ChildNodes
                If XmlItem3.Name = "title" Then
                    LstFaq.Items.Add(XmlItem3.InnerText)
                End If
            Next
        Next


    End Sub

    Private Sub LstFaq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstFaq.SelectedIndexChanged
        Dim XmlList2 As Xml.XmlNodeList
        XmlList2 = XmlDoc.SelectNodes("faq/section")
        Dim XmlItem4 As XmlNode
        Dim bTrueFalse As Boolean
        For Each XmlItem4 In XmlList2
            bTrueFalse = False
            For Each XmlItem5 As XmlNode In XmlItem4.ChildNodes
                If XmlItem5.Name = "ID" Then
                    ' Section IDs must be the 0-based list positions written as plain integers
                    ' ("0", "1"), because list order and ID are matched only here. A deselect
                    ' gives -1, which matches nothing, so the text stays as it was.
                    If XmlItem5.InnerText = CStr(LstFaq.SelectedIndex) Then
                        bTrueFalse = True
                    End If
                End If
                ' The contents element must come after ID within its section, since the flag is
                ' set only once ID has been seen. It is reset for each section.
                If XmlItem5.Name = "contents" And bTrueFalse = True Then
                    txtFaq.Text = XmlItem5.InnerText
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
                System.Diagnostics.Process.Start("xdg-open", """" & FAQPDFFilePath.Replace("\", "/") & """")
            Else
                System.Diagnostics.Process.Start(FAQPDFFilePath)
            End If

        Catch TestError As Exception
            MsgBox("Error Returned opening FAQ PDF file, this file requires ADOBE Reader.", , "FAQ PDF")
            Exit Sub
        End Try

      End Sub
End Class
