' Stand-in for the maker's GL account lookup program, which the framework starts beside the program and
' which hands back the account the user picks. The stand-in lookup is a small window where the user enters
' the account (without delimiters); OK hands it back in AccountReturned, unless DontReturnAcct is set.
Namespace TELTANORSystem.TELTANORNetBase

    Public Class GLLookupWrapper

        Private Shared _LookupForm As Form
        Private Shared _AccountReturned As String = ""

        Public Shared Property SessionID As Object
        Public Shared Property UserDI As String
        Public Shared Property UserYR As String
        Public Shared Property UserSite As String
        Public Shared Property DATAName As String
        Public Shared Property DontReturnAcct As Boolean

        ''' <summary>The account picked in the lookup; "" until one is picked. Read from other threads too.</summary>
        Public Shared Property AccountReturned As String
            Get
                Return Threading.Volatile.Read(_AccountReturned)
            End Get
            Set(value As String)
                Threading.Volatile.Write(_AccountReturned, value)
            End Set
        End Property

        ''' <summary>Prepares a lookup: 0 when it can start, 1 when the lookup window is still open.</summary>
        Public Shared Function InitLookup() As Integer
            If _LookupForm IsNot Nothing AndAlso Not _LookupForm.IsDisposed Then Return 1
            AccountReturned = ""
            Return 0
        End Function

        ''' <summary>Opens the lookup window (not modal) for the district and year set before.</summary>
        Public Shared Sub ShowLookUp(ByVal owner As Object)
            Dim accountBox As New TextBox With {.Left = 12, .Top = 32, .Width = 260}
            Dim okButton As New Button With {.Text = "OK", .Left = 116, .Top = 64, .DialogResult = DialogResult.OK}
            Dim cancelButton As New Button With {.Text = "Cancel", .Left = 197, .Top = 64, .DialogResult = DialogResult.Cancel}
            _LookupForm = New Form With {.Text = "GL Account Lookup - " & DATAName, .ClientSize = New Size(284, 100), .FormBorderStyle = FormBorderStyle.FixedDialog,
                                         .AcceptButton = okButton, .CancelButton = cancelButton, .StartPosition = FormStartPosition.CenterScreen}
            _LookupForm.Controls.Add(New Label With {.Text = "Account (district " & UserDI & ", year " & UserYR & "):", .Left = 12, .Top = 12, .AutoSize = True})
            _LookupForm.Controls.AddRange(New Control() {accountBox, okButton, cancelButton})
            AddHandler okButton.Click, Sub()
                                           If Not DontReturnAcct Then AccountReturned = accountBox.Text
                                           _LookupForm.Close()
                                       End Sub
            AddHandler cancelButton.Click, Sub() _LookupForm.Close()
            _LookupForm.Show()
        End Sub

    End Class

End Namespace
