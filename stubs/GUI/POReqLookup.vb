' Stand-in for the maker's purchase order / requisition lookup library (and the lookup server
' behind it): a search panel that finds requisitions and purchase orders by district, year,
' requisition, PO, vendor and vendor name. The records come from the data file
' server/poreqlookup.txt, one fixed-width record a line (columns counted from 1):
'   1 district(2)  3 year(2)  5 requisition(6)  11 PO(6)  17 PO date(10, MM/dd/yyyy)
'   27 date entered(10)  37 vendor(6)  43 vendor name(30)  73 amount(12)  85 date printed(10)
'   95 site(4)  99 site description(30)  129 lines(3)  132 remote flag(1, X = cancelled)
'   133 queue code(1)  134 RQ notes(1, Y/N)  135 PO notes(1)  136 PM notes(1)
' A date of 00/00/0000 stands for none.
Imports TELTANORSystem.GUI.Libraries.POReqLookup.Enumerations
Imports TELTANORSystem.GUI.Libraries.POReqLookup.Structures

Namespace TELTANORSystem.GUI.Libraries.POReqLookup.Enumerations

    Public Enum LOOKUP_MODE
        ACCOUNTING_LOOKUP = 0
    End Enum

End Namespace

Namespace TELTANORSystem.GUI.Libraries.POReqLookup.Structures

    ''' <summary>One requisition or purchase order found by the lookup.</summary>
    Public Structure SearchLayout
        Public Property District As String
        Public Property FiscalYear As String
        Public Property ReqNumber As String
        Public Property PONumber As String
        Public Property PODate As String
        Public Property DateEntered As String
        Public Property VendorNo As String
        Public Property VendorName As String
        Public Property Amount As String
        Public Property DatePrinted As String
        Public Property SiteNo As String
        Public Property SiteDesc As String
        Public Property NoLines As String
        Public Property RemoteReq As String
        Public Property ReqQueueCode As String
        Public Property RQNotesPresent As Boolean
        Public Property PONotesPresent As Boolean
        Public Property PMNotesPresent As Boolean
    End Structure

End Namespace

Namespace TELTANORSystem.GUI.Libraries.POReqLookup

    ''' <summary>Holds the result of the last lookup.</summary>
    Public Class QSSPOReqLookup
        ''' <summary>The records the last search found, or Nothing when it found none.</summary>
        Public Shared Property ReturnDataAsArray As SearchLayout()
    End Class

    ''' <summary>
    ''' The search panel: its fields name what to look for (an empty field matches everything);
    ''' CallThisToGetRecords searches and raises NotifyComplete when QSSPOReqLookup.ReturnDataAsArray
    ''' holds the result.
    ''' </summary>
    Public Class TELTANORPurchaseOrderLayout
        Inherits UserControl

        Private Shared ReadOnly DataFileName As String = IO.Path.Combine("server", "poreqlookup.txt")

        Private ReadOnly _district As New TextBox
        Private ReadOnly _fiscalYear As New TextBox
        Private ReadOnly _reqNumber As New TextBox
        Private ReadOnly _poNumber As New TextBox
        Private ReadOnly _vendorNo As New TextBox
        Private ReadOnly _vendorName As New TextBox

        Public Event NotifyComplete As EventHandler

        Public Property AdvancedSearchMode As LOOKUP_MODE
        Public Property AllowPDFs As Boolean
        Public Property UnpaidOnly As Boolean

        Private _nextLeft As Integer

        Public Sub New()
            AddField("District:", _district, 2, 24)
            AddField("FY:", _fiscalYear, 2, 24)
            AddField("Req #:", _reqNumber, 6, 56)
            AddField("PO #:", _poNumber, 6, 56)
            AddField("Vendor #:", _vendorNo, 6, 56)
            AddField("Vendor Name:", _vendorName, 30, 180)
        End Sub

        ''' <summary>Puts a caption and its box on the panel's one row, after the fields before it.</summary>
        Private Sub AddField(ByVal caption As String, ByVal box As TextBox, ByVal length As Integer, ByVal width As Integer)
            Dim label As New Label
            label.Text = caption
            label.AutoSize = True
            label.Location = New Point(_nextLeft, 6)
            Controls.Add(label)
            _nextLeft += label.PreferredWidth + 2
            box.MaxLength = length
            box.Name = "qtxt" & caption.Replace(" ", "").Replace(":", "").Replace("#", "No")
            box.Location = New Point(_nextLeft, 3)
            box.Width = width
            Controls.Add(box)
            _nextLeft += width + 10
        End Sub

        ''' <summary>Empties the search fields and forgets the last result.</summary>
        Public Sub ClearControl()
            For Each box As TextBox In {_district, _fiscalYear, _reqNumber, _poNumber, _vendorNo, _vendorName}
                box.Clear()
            Next
            QSSPOReqLookup.ReturnDataAsArray = Nothing
        End Sub

        ''' <summary>Searches with the fields of layout and reports the result through NotifyComplete.</summary>
        Public Sub CallThisToGetRecords(ByVal layout As TELTANORPurchaseOrderLayout, ByVal mode As LOOKUP_MODE)
            Dim found As New List(Of SearchLayout)
            For Each line As String In TELTANORSystem.StandIn.StubData.ReadDataLines(DataFileName)
                Dim record As SearchLayout = ParseRecord(line)
                If layout.Matches(record) Then found.Add(record)
            Next
            QSSPOReqLookup.ReturnDataAsArray = If(found.Count = 0, Nothing, found.ToArray())
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(Sub() RaiseEvent NotifyComplete(Me, EventArgs.Empty)))
            Else
                RaiseEvent NotifyComplete(Me, EventArgs.Empty)
            End If
        End Sub

        Private Shared Function ParseRecord(ByVal line As String) As SearchLayout
            Dim r As New SearchLayout
            r.District = Field(line, 1, 2)
            r.FiscalYear = Field(line, 3, 2)
            r.ReqNumber = Field(line, 5, 6)
            r.PONumber = Field(line, 11, 6)
            r.PODate = Field(line, 17, 10)
            r.DateEntered = Field(line, 27, 10)
            r.VendorNo = Field(line, 37, 6)
            r.VendorName = Field(line, 43, 30)
            r.Amount = Field(line, 73, 12)
            r.DatePrinted = Field(line, 85, 10)
            r.SiteNo = Field(line, 95, 4)
            r.SiteDesc = Field(line, 99, 30)
            r.NoLines = Field(line, 129, 3)
            r.RemoteReq = Field(line, 132, 1)
            r.ReqQueueCode = Field(line, 133, 1)
            r.RQNotesPresent = Field(line, 134, 1) = "Y"
            r.PONotesPresent = Field(line, 135, 1) = "Y"
            r.PMNotesPresent = Field(line, 136, 1) = "Y"
            Return r
        End Function

        ''' <summary>The characters of a record from column start (counted from 1), padded with spaces.</summary>
        Private Shared Function Field(ByVal line As String, ByVal start As Integer, ByVal length As Integer) As String
            Return Mid(line.PadRight(start + length - 1), start, length)
        End Function

        Private Function Matches(ByVal r As SearchLayout) As Boolean
            Return SameNumber(_district.Text, r.District) AndAlso SameNumber(_fiscalYear.Text, r.FiscalYear) _
                AndAlso SameNumber(_reqNumber.Text, r.ReqNumber) AndAlso SameNumber(_poNumber.Text, r.PONumber) _
                AndAlso SameNumber(_vendorNo.Text, r.VendorNo) _
                AndAlso (_vendorName.Text.Trim = "" OrElse r.VendorName.IndexOf(_vendorName.Text.Trim, StringComparison.OrdinalIgnoreCase) >= 0)
        End Function

        ''' <summary>An empty search field matches; otherwise the numbers must agree, leading zeros aside.</summary>
        Private Shared Function SameNumber(ByVal wanted As String, ByVal actual As String) As Boolean
            If wanted.Trim = "" Then Return True
            Return String.Equals(wanted.Trim.TrimStart("0"c), actual.Trim.TrimStart("0"c), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

End Namespace
