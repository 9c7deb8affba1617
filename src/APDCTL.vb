' Holds two batch options for the logged-on user, parsed from a positional Y/N string.
' LoadUserSecAPDCTL reads character 0 into the revolving-batch flag and character 1 into the
' individual-approval flag, then keeps the raw string for ToString. The flags and the raw string
' live in Shared fields, so every instance sees the values from the most recent load or property
' set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Public Class APDCTL
    ''' <summary>
    ''' Shared backing field behind an instance property, so assigning it through one APDCTL object
    ''' changes what every other instance reads.
    ''' </summary>
    Private Shared _Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch As Boolean = False
    Private Shared _Allow_Approval_of_Individual_Transactions As Boolean = False

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch - PROPERTY
    ' Date      : 1/27/2010
    ' Purpose   : Does the Logged on User have the Option of Selecting any Batch as the Revolving Batch?
    ' ---------------------------------------------------------------------------------------
    ' Changes   :
    ' Date      : Resp : Notes
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------

    Public Property Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch() As Boolean
        Get
            Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = _Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch
        End Get
        Set(ByVal value As Boolean)
            _Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = value
        End Set
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Approval_of_Individual_Transactions -  PROPERTY
    ' Date      : 1/27/2010
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    ' Changes   :
    ' Date      : Resp : Notes
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------

    Public Property Allow_Approval_of_Individual_Transactions() As Boolean
        Get
            Allow_Approval_of_Individual_Transactions = _Allow_Approval_of_Individual_Transactions
        End Get
        Set(ByVal value As Boolean)
            _Allow_Approval_of_Individual_Transactions = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as "N" and is replaced only by a non-blank load, so a blank load leaves the previous
    ''' string in place.
    ''' </summary>
    Private Shared _all_dataAL As String = "N"

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecAPDCTL
    ' Date      : 1/27/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecAPDCTL(ByVal strValues As String)

        Try
            ' Both flags are reset only inside this branch, so a blank string leaves the values
            ' from the last non-blank load or the property setters.
            If Not BlankStringValue(strValues) Then
                _Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = False
                _Allow_Approval_of_Individual_Transactions = False

                ' Only an upper-case "Y" sets a flag; "y", "N" or a space leave it False. Example:
                ' "YN" gives revolving batch True and individual approval False.
                If strValues.Substring(0, 1) = "Y" Then _Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = True
                ' A one-character string such as "Y" throws here because there is no index 1; the
                ' exception is swallowed, so the first flag is already True and the second stays
                ' False.
                If strValues.Substring(1, 1) = "Y" Then _Allow_Approval_of_Individual_Transactions = True
            End If
        Catch ex As System.Exception
        Finally
            ' The Finally block runs even after that exception, so the raw string is stored
            ' whether or not every position could be parsed.
            If Not BlankStringValue(strValues) Then
                _all_dataAL = strValues
            End If
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/27/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_dataAL

    End Function
End Class
