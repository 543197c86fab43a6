Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Web
Imports DirectX.Capture

Partial Public Class QuickMailS2
    Inherits System.Windows.Forms.Form

#Region "WAB Access"
    ''' <summary>
    ''' Opens the address book picker once and appends each chosen address to To, Cc or Bcc by the
    ''' field picked in the dialog. If the session cannot be created or any step throws, the user
    ''' sees a warning and the form stays usable. Addresses already appended are kept.
    ''' </summary>
    Private Sub WAB_access()
        Try
            ' Variable declaration...
            Dim qmtemp As Object = "", qmtempcc As Object = "", qmtempbcc As Object = ""
            ' These are all Object, so every WAB call is resolved at runtime against the COM
            ' session.
            Dim objAddress As Object
            Dim objItems As Object
            Dim objItem As Object
            Dim objMembers As Object
            Dim objMembersCc As Object
            Dim objMembersBcc As Object
            Dim objMember As Object
            ' Grab WAB MAPI component and initiate WAB access...
            objAddress = CreateObject("WABAccess.Session")
            objAddress.Open(True)
            Try
                ' Get the address book and populate
                objItems = objAddress.ShowAddress( _
                "Choose contact and distribution list", False, False, True, 3, "To:", "Cc:", "Bcc:")
            Catch ex As Exception
                ' If the picker dialog throws, release the session, return quietly and leave
                ' all three fields untouched.
                objAddress.Close()
                Exit Sub
            End Try
            ' If other recipients present in the text boxes, add seperator
            If qmTo.Text.Length > 0 Then qmtemp = ";"
            ' A separator starts empty, so the first new address gets a leading ";" only when the
            ' box already has text. For example, an empty To plus A and B gives "A;B", while "x"
            ' gives "x;A;B".
            If qmCc.Text.Length > 0 Then qmtempcc = ";"
            If qmBcc.Text.Length > 0 Then qmtempbcc = ";"
            ' Process address book items, grab email addresses and distribultion lists 
            ' and change to semicolon delimited list...
            For Each objItem In objItems
                ' An item whose value is not 1, 2 or 3 is not added to any field.
                If objItem.Properties(202702851).Value = 1 Then ' 'To' recipient
                    ' A distribution list is expanded, so each member's address is appended
                    ' separately.
                    If objItem.Class = 8 Then ' If Distribution List
                        objMembers = objItem.Members
                        For Each objMember In objMembers
                            qmTo.Text = qmTo.Text & qmtemp & objMember.Properties(805503007).Value
                            qmtemp = ";"
                        Next
                    Else ' If one contact
                        qmTo.Text = qmTo.Text & qmtemp & objItem.Properties(805503007).Value
                    End If
                    qmtemp = ";"
                End If
                If objItem.Properties(202702851).Value = 2 Then ' 'CC' recipient
                    If objItem.Class = 8 Then ' If Distribution List
                        objMembersCc = objItem.Members
                        For Each objMember In objMembersCc
                            qmCc.Text = qmCc.Text & qmtempcc & objMember.Properties(805503007).Value
                            qmtempcc = ";"
                        Next
                    Else ' If one contact
                        qmCc.Text = qmCc.Text & qmtempcc & objItem.Properties(805503007).Value
                    End If
                    qmtempcc = ";"
                End If
                If objItem.Properties(202702851).Value = 3 Then ' 'BCC' recipient
                    If objItem.Class = 8 Then ' If Distribution List
                        objMembersBcc = objItem.Members
                        For Each objMember In objMembersBcc
                            qmBcc.Text = qmBcc.Text & qmtempbcc & objMember.Properties(805503007).Value
                            qmtempbcc = ";"
                        Next
                    Else ' If one contact
                        qmBcc.Text = qmBcc.Text & qmtempbcc & objItem.Properties(805503007).Value
                    End If
                    qmtempbcc = ";"
                End If
            Next
            ' Release ressources back to MAPI
            objAddress.Close()
        Catch err As Exception
            ' If error - notify user
            ' Allow to continue since Evvofen should function with or without a WAB / OAB
            MsgBox("Evvofen is unable to find an Outlook Address Book !", MsgBoxStyle.OkOnly)
        End Try
    End Sub
#End Region

#Region "WAB Contact"
    ' Access Windows Address Book and load contact/adresses...
    Private Sub contactsBtnCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactsBtnCC.Click
        ' Both buttons open the same dialog, which can fill all three fields whichever button was
        ' clicked.
        WAB_access()
    End Sub
    Private Sub contactsBtnBCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactsBtnBCC.Click
        WAB_access()
    End Sub
#End Region

End Class
