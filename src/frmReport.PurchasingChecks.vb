' Validates each purchasing report's options before the report runs, with one Boolean Check
' function per report that reads the fields of that report's user control. Each function runs its
' checks in a fixed order. The first failure shows a message through DisplayMsg, moves focus to
' the offending field and makes the function return False; True means every check passed. Numeric
' ranges are converted with CLng inside Try blocks that swallow failures, so blank or non-numeric
' text leaves the value at 0. Most functions finish with the control's
' UcAccountSelection1.ValidateRanges, which is reached only when the earlier checks pass.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is typed to one report's options control. The Check functions below reach their
    ''' controls through the members named without the leading underscore.
    ''' </summary>
    Private _ZAPEPLN As ucZAPEPLN
    Private _PCL100 As ucPCL100
    Private _PCL200 As ucPCL200
    Private _PCL300 As ucPCL300
    Private _PCL400 As ucPCL400
    Private _PCL500 As ucPCL500
    Private _PCL510 As ucPCL510
    Private _FAS070 As ucFAS070
    Private _POR510 As ucPOR510
    Private _POR520 As ucPOR520
    Private _PCL920 As ucPCL920
    Private _PC0100 As ucPC0100

    ''' <summary>
    ''' The Req text is required and must convert to a whole number from 1 to 999999. For example,
    ''' "abc" fails conversion and leaves lngReq at 0, so the range message appears. "0" and
    ''' "1000000" are rejected, while "999999" passes.
    ''' </summary>
    Private Function CheckZAPEPLN() As Boolean
        Dim lngReq As Long
        Dim blnReturn As Boolean = True
        With ZAPEPLN
            If Trim(.qtxtReq.Text) <> "" Then
                Try
                    ' CLng rounds fractional text, so "12.6" becomes 13. A failed or overflowing
                    ' conversion is swallowed and leaves lngReq at 0, which the range test below
                    ' then rejects.
                    lngReq = CLng(.qtxtReq.Text)
                Catch objException As System.Exception
                End Try
                If ((lngReq < 1) Or (lngReq > 999999)) Then
                    DisplayMsg("'Req' number must be in range 1 to 999999")
                    Try
                        ' Focus is wrapped so that a failure to take focus cannot stop the message
                        ' from showing or the False result from being returned.
                        .qtxtReq.Focus()
                    Catch
                    End Try
                    blnReturn = False
                End If
            Else
                DisplayMsg("'Req' number required")
                Try
                    .qtxtReq.Focus()
                Catch
                End Try
                blnReturn = False
            End If
        End With
        Return (blnReturn)

    End Function
	''' <summary>
	''' Checks the PO range, then the Payable range, then the sort choice. A bad range returns at
	''' once. A missing sort choice sets False but lets the function fall through to the final
	''' Return.
	''' </summary>
	Private Function CheckPCL100() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL100
			' Concatenating both boxes means the range is tested when either one has text. From
			' "500" with To blank leaves To at 0, which is below 500, so the range is rejected.
			' From blank with To "500" gives 0 to 500 and passes, so a lone To acts as an open
			' lower bound. Equal ends pass.
			If Trim(.qtxtRefFrom.Text & .qtxtRefTo.Text) <> "" Then
				Try
					lngPOFrom = CLng(.qtxtRefFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtRefTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' PO must be before 'To' PO")
					Try
						.qtxtRefFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If Trim(.qtxtPayFrom.Text & .qtxtPayTo.Text) <> "" Then
				' The reset keeps PO values out of this comparison. Without it, a Payable box that
				' fails to convert would keep the number parsed from the matching PO box.
				lngPOFrom = 0
				lngPOTo = 0
				Try
					lngPOFrom = CLng(.qtxtPayFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtPayTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' Payable must be before 'To' Payable")
					Try
						.qtxtPayFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If .qcboSortBy.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Sort Option.")
				Try
					.qcboSortBy.Focus()
				Catch
				End Try
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' The date order is checked first, and equal dates pass. Only ordered dates lead on to the
	''' Payable range, the sort choice, the batch status choice and finally the batch range. The
	''' batch range is tested only when both combos have a selection.
	''' </summary>
	Private Function CheckPCL200() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL200
			If .qdatPOFrom.Value > .qdatPOTo.Value Then
				DisplayMsg("Second Date in range must come later than first Date.")
				blnReturn = False
				Try
					.qdatPOFrom.Focus()
				Catch
				End Try
			Else
				If Trim(.qtxtPayFrom.Text & .qtxtPayTo.Text) <> "" Then
					Try
						lngPOFrom = CLng(.qtxtPayFrom.Text)
					Catch objException As System.Exception
					End Try
					Try
						lngPOTo = CLng(.qtxtPayTo.Text)
					Catch objException As System.Exception
					End Try
					If lngPOTo < lngPOFrom Then
						DisplayMsg("'From' Payable must be before 'To' Payable")
						Try
							.qtxtPayFrom.Focus()
						Catch
						End Try
						blnReturn = False
						Return (blnReturn)
					End If
				End If
				If .qcboSortBy.Text = "" Then
					blnReturn = False
					DisplayMsg("You must select Sort Option.")
					Try
						.qcboSortBy.Focus()
					Catch
					End Try
				ElseIf .qcboBatchStatus.Text = "" Then
					blnReturn = False
					DisplayMsg("You must select a Batch Status.")
					Try
						.qcboBatchStatus.Focus()
					Catch
					End Try
				Else
					If Trim(.qtxtBatchFrom.Text & .qtxtBatchTo.Text) <> "" Then
						' The reset is needed because the Payable block above may have set these
						' variables. With Payable 10 to 20 and batch From "5", To "x", the batch
						' To would otherwise stay 20 and the range would wrongly pass.
						lngPOFrom = 0
						lngPOTo = 0
						Try
							lngPOFrom = CLng(.qtxtBatchFrom.Text)
						Catch objException As System.Exception
						End Try
						Try
							lngPOTo = CLng(.qtxtBatchTo.Text)
						Catch objException As System.Exception
						End Try
						If lngPOTo < lngPOFrom Then
							DisplayMsg("'From' Batch must be before 'To' Batch")
							Try
								.qtxtBatchFrom.Focus()
							Catch
							End Try
							blnReturn = False
						End If
					End If
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' Checks the Payable range, with an early return on failure, and then requires a sort choice
	''' and an exclude choice, in that order. Only then does it defer to the account ranges.
	''' </summary>
	Private Function CheckPCL300() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL300
			If Trim(.qtxtPayFrom.Text & .qtxtPayTo.Text) <> "" Then
				Try
					lngPOFrom = CLng(.qtxtPayFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtPayTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' Payable must be before 'To' Payable")
					Try
						.qtxtPayFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If .qcboSortBy.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Sort Option.")
				Try
					.qcboSortBy.Focus()
				Catch
				End Try
			ElseIf .qcboExclude.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Exclude value.")
				Try
					.qcboExclude.Focus()
				Catch
				End Try
			Else
				' Only the Boolean result of ValidateRanges is used. This function shows no
				' message or focus change of its own when the result is False.
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' Follows the same sequence as CheckPCL300, except that the second required combo is the
	''' account selection choice rather than the exclude choice.
	''' </summary>
	Private Function CheckPCL400() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL400
			If Trim(.qtxtPayFrom.Text & .qtxtPayTo.Text) <> "" Then
				Try
					lngPOFrom = CLng(.qtxtPayFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtPayTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' Payable must be before 'To' Payable")
					Try
						.qtxtPayFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If .qcboSortBy.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Sort Option.")
				Try
					.qcboSortBy.Focus()
				Catch
				End Try
			ElseIf .qcboSelAccts.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Select Accounts value.")
				Try
					.qcboSelAccts.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' This report has no numeric ranges. Two combo selections must be present, in order, before
	''' the account ranges are validated.
	''' </summary>
	Private Function CheckPCL500() As Boolean
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL500
			If .qcboSelAccts.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Select Accounts value.")
				Try
					.qcboSelAccts.Focus()
				Catch
				End Try
			ElseIf .qcboPrintLPB.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Sort Option.")
				Try
					.qcboPrintLPB.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' The Payable range is checked first and returns early if reversed. The date order comes next,
	''' with equal dates passing, and then the account ranges.
	''' </summary>
	Private Function CheckPCL510() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL510
			If Trim(.qtxtPayFrom.Text & .qtxtPayTo.Text) <> "" Then
				Try
					lngPOFrom = CLng(.qtxtPayFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtPayTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' Payable must be before 'To' Payable")
					Try
						.qtxtPayFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If .qdatFrom.Value > .qdatTo.Value Then
				DisplayMsg("Second Date in range must come later than first Date.")
				blnReturn = False
				Try
					.qdatFrom.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' Account ranges are validated only after the From date is confirmed not later than the To
	''' date.
	''' </summary>
	Private Function CheckFAS070() As Boolean
		Dim blnReturn As Boolean

		blnReturn = True
		With FAS070
			If .qdatFrom.Value > .qdatTo.Value Then
				DisplayMsg("Second Date in range must come later than first Date.")
				blnReturn = False
				Try
					.qdatFrom.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With

		Return blnReturn
	End Function

	''' <summary>
	''' Requires the update and fiscal-year update selections, in that order, and then the account
	''' ranges.
	''' </summary>
	Private Function CheckPOR510() As Boolean
		Dim blnReturn As Boolean

		blnReturn = True
		With POR510
			If .qcboUpdate.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Update value.")
				Try
					.qcboUpdate.Focus()
				Catch
				End Try
			ElseIf .qcboFYUpdate.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Fiscal Year Update value.")
				Try
					.qcboFYUpdate.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)
	End Function

	''' <summary>
	''' Runs the same checks as CheckPOR510, but against its own report's control.
	''' </summary>
	Private Function CheckPOR520() As Boolean
		Dim blnReturn As Boolean

		blnReturn = True
		With POR520
			If .qcboUpdate.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Update value.")
				Try
					.qcboUpdate.Focus()
				Catch
				End Try
			ElseIf .qcboFYUpdate.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Fiscal Year Update value.")
				Try
					.qcboFYUpdate.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)
	End Function

	''' <summary>
	''' The checks run in this order: a description that is not blank after trimming, the From
	''' date's Checked flag, the To date's Checked flag, the date order, and finally the account
	''' ranges. The dates' Values are compared only after both Checked flags are confirmed on.
	''' </summary>
	Private Function CheckPCL920() As Boolean
		Dim blnReturn As Boolean

		blnReturn = True
		With PCL920
			If Trim(.qtxtInvoiceDesc.Text) = "" Then
				DisplayMsg("You must enter a description in the Invoice Desc field.")
				blnReturn = False
				Try
					.qtxtInvoiceDesc.Focus()
				Catch
				End Try
			ElseIf Not .qdatPOFrom.Checked Then
				DisplayMsg("PO From Date is a required field.")
				blnReturn = False
				Try
					.qdatPOFrom.Focus()
				Catch
				End Try
			ElseIf Not .qdatPOTo.Checked Then
				DisplayMsg("PO To Date is a required field.")
				blnReturn = False
				Try
					.qdatPOTo.Focus()
				Catch
				End Try
			ElseIf .qdatPOFrom.Value > .qdatPOTo.Value Then
				DisplayMsg("PO To Date must come later than PO From Date.")
				blnReturn = False
				Try
					.qdatPOFrom.Focus()
				Catch
				End Try
			Else
				If Not (.UcAccountSelection1.ValidateRanges()) Then
					blnReturn = False
				End If
			End If
		End With
		Return (blnReturn)

	End Function
	''' <summary>
	''' Checks the PC range with an early return, then requires a sort choice, and then checks the
	''' batch range only if a sort is chosen. Unlike the other sort checks, this one reads qcboSort
	''' rather than qcboSortBy.
	''' </summary>
	Private Function CheckPC0100() As Boolean
		Dim lngPOFrom As Long
		Dim lngPOTo As Long
		Dim blnReturn As Boolean

		blnReturn = True
		With PC0100
			If Trim(.qtxtPCFrom.Text & .qtxtPCTo.Text) <> "" Then
				Try
					lngPOFrom = CLng(.qtxtPCFrom.Text)
				Catch objException As System.Exception
				End Try
				Try
					lngPOTo = CLng(.qtxtPCTo.Text)
				Catch objException As System.Exception
				End Try
				If lngPOTo < lngPOFrom Then
					DisplayMsg("'From' PC must be before 'To' PC")
					Try
						.qtxtPCFrom.Focus()
					Catch
					End Try
					blnReturn = False
					Return (blnReturn)
				End If
			End If
			If .qcboSort.Text = "" Then
				blnReturn = False
				DisplayMsg("You must select Sort Option.")
				Try
					.qcboSort.Focus()
				Catch
				End Try
			Else
				If Trim(.qtxtBatchFrom.Text & .qtxtBatchTo.Text) <> "" Then
					' The reset keeps PC range values from standing in for a batch box that fails
					' to convert.
					lngPOFrom = 0
					lngPOTo = 0
					Try
						lngPOFrom = CLng(.qtxtBatchFrom.Text)
					Catch objException As System.Exception
					End Try
					Try
						lngPOTo = CLng(.qtxtBatchTo.Text)
					Catch objException As System.Exception
					End Try
					If lngPOTo < lngPOFrom Then
						DisplayMsg("'From' Batch must be before 'To' Batch")
						Try
							.qtxtBatchFrom.Focus()
						Catch
						End Try
						blnReturn = False
					End If
				End If
			End If
		End With
		Return (blnReturn)

	End Function
End Class
