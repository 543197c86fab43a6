' Stand-in for the COM object WABAccess.Session (a Windows Address Book access library) that
' QuickMailS2.WAB_access reaches through CreateObject("WABAccess.Session"). Open reads the
' address book from /Evvofen/etc/addressbook.txt, one entry a line: "Name|address" for a
' contact, "Name|address,address,..." for a distribution list; blank lines and lines starting
' with # are skipped. ShowAddress shows a picker with one list per well (To:, Cc:, Bcc:) and
' returns the picked entries; Cancel throws.
Imports System.IO

Namespace Global.WABAccess

    <System.Runtime.InteropServices.ProgId("WABAccess.Session")>
    Public Class Session
        Private Const BookFile As String = "/Evvofen/etc/addressbook.txt"
        Private book As List(Of AddressItem)

        ' The caller passes True; the flag has no meaning here.
        Public Sub Open(ByVal flag As Boolean)
            book = New List(Of AddressItem)
            For Each line As String In File.ReadAllLines(BookFile)
                If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
                Dim fields() As String = line.Split("|"c)
                Dim addresses() As String = fields(1).Split(","c).Select(Function(a) a.Trim()).ToArray()
                book.Add(New AddressItem(fields(0).Trim(), addresses, 0))
            Next
        End Sub

        ' The three flags are passed by the caller as False, False, True and have no meaning here.
        Public Function ShowAddress(ByVal caption As String, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal flag3 As Boolean,
                                    ByVal wells As Integer, ByVal label1 As String, ByVal label2 As String, ByVal label3 As String) As List(Of AddressItem)
            Dim labels() As String = {label1, label2, label3}
            Dim picker As New Form With {.Text = caption, .Size = New Size(540, 380), .FormBorderStyle = FormBorderStyle.FixedDialog,
                                         .StartPosition = FormStartPosition.CenterScreen, .MinimizeBox = False, .MaximizeBox = False}
            Dim entries As New ListBox With {.Location = New Point(10, 10), .Size = New Size(220, 290), .SelectionMode = SelectionMode.MultiExtended}
            entries.Items.AddRange(book.ToArray())
            picker.Controls.Add(entries)
            Dim picked(wells - 1) As ListBox
            For i As Integer = 0 To wells - 1
                Dim well As New ListBox With {.Location = New Point(320, 10 + i * 100), .Size = New Size(190, 90)}
                Dim pick As New Button With {.Text = labels(i), .Location = New Point(240, 10 + i * 100), .Size = New Size(70, 25)}
                AddHandler pick.Click, Sub() well.Items.AddRange(entries.SelectedItems.Cast(Of Object)().ToArray())
                picked(i) = well
                picker.Controls.Add(well)
                picker.Controls.Add(pick)
            Next
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(350, 310)}
            Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(435, 310)}
            picker.Controls.Add(ok)
            picker.Controls.Add(cancel)
            picker.AcceptButton = ok
            picker.CancelButton = cancel
            Dim result As New List(Of AddressItem)
            Using picker
                If picker.ShowDialog() <> DialogResult.OK Then Throw New OperationCanceledException("The address book was cancelled.")
                For i As Integer = 0 To wells - 1
                    For Each entry As AddressItem In picked(i).Items
                        result.Add(New AddressItem(entry.Name, entry.Addresses, i + 1))
                    Next
                Next
            End Using
            Return result
        End Function

        Public Sub Close()
            book = Nothing
        End Sub
    End Class

    ' A contact (MAPI class 6) or, with more than one address, a distribution list (class 8)
    ' whose Members are contacts. Properties gives PR_RECIPIENT_TYPE (1 To, 2 Cc, 3 Bcc) and
    ' PR_EMAIL_ADDRESS_W.
    Public Class AddressItem
        Private Const RecipientTypeTag As Integer = &HC150003
        Private Const EmailAddressTag As Integer = &H3003001F
        Friend ReadOnly Name As String
        Friend ReadOnly Addresses() As String
        Private ReadOnly values As New Dictionary(Of Integer, Object)

        Friend Sub New(ByVal name As String, ByVal addresses() As String, ByVal recipientType As Integer)
            Me.Name = name
            Me.Addresses = addresses
            values(RecipientTypeTag) = recipientType
            If addresses.Length = 1 Then values(EmailAddressTag) = addresses(0)
        End Sub

        Public ReadOnly Property Properties(ByVal tag As Integer) As AddressProperty
            Get
                Return New AddressProperty(values(tag))
            End Get
        End Property

        Public ReadOnly Property [Class] As Integer
            Get
                Return If(Addresses.Length = 1, 6, 8)
            End Get
        End Property

        Public ReadOnly Property Members As List(Of AddressItem)
            Get
                Return Addresses.Select(Function(a) New AddressItem(a, {a}, 0)).ToList()
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Name & " <" & String.Join(", ", Addresses) & ">"
        End Function
    End Class

    Public Class AddressProperty
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

End Namespace
