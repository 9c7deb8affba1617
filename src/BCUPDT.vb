' Holds one set of user security settings unpacked from a fixed-position string: a row of
' one-letter flags followed by a low and a high batch number. Every backing field is Shared, so
' all instances read and write the same values, and LoadUserSecBC changes them for every instance
' at once. ToString returns the raw string last loaded; until a load happens, it returns the
' default string.
Imports TELTANORSystem.TELTANORNetBase

Public Class BCUPDT

    ''' <summary>
    ''' The characters of this default string line up with the separate field defaults below: Y,
    ''' four N flags, 0001 and 8999.
    ''' </summary>
    Private Shared _all_dataBC As String = "YNNNN00018999"
    Private Shared _allow_acccess_flag As String = "Y"
    Private Shared _super_user_flag As String = "N"
    Private Shared _mutiple_district_flag As String = "N"
    Private Shared _userid_odometer_flag As String = "N"
    Private Shared _UseHiLoBatch_flag As String = "N"
    Private Shared _LoBatch As String = "0001"
    Private Shared _HiBatch As String = "8999"
    Private Shared _ProgramOptionForceDate As Boolean

    Public Property allow_acccess_flag() As String
        Get
            Return BCUPDT._allow_acccess_flag
        End Get
        Set(ByVal value As String)
            BCUPDT._allow_acccess_flag = value
        End Set
    End Property

    Public Property super_user_flag() As String
        Get
            Return BCUPDT._super_user_flag
        End Get
        Set(ByVal value As String)
            BCUPDT._super_user_flag = value
        End Set
    End Property

    Public Property mutiple_district_flag() As String
        Get
            Return BCUPDT._mutiple_district_flag
        End Get
        Set(ByVal value As String)
            BCUPDT._mutiple_district_flag = value
        End Set
    End Property

    Public Property userid_odometer_flag() As String
        Get
            Return BCUPDT._userid_odometer_flag
        End Get
        Set(ByVal value As String)
            BCUPDT._userid_odometer_flag = value
        End Set
    End Property

    Public Property UseHiLoBatch_flag() As String
        Get
            Return BCUPDT._UseHiLoBatch_flag
        End Get
        Set(ByVal value As String)
            BCUPDT._UseHiLoBatch_flag = value
        End Set
    End Property

    ''' <summary>
    ''' Property LoBatch as string
    ''' </summary>
    Public Property LoBatch() As String
        Get
            Return BCUPDT._LoBatch
        End Get
        Set(ByVal value As String)
            BCUPDT._LoBatch = value
        End Set
    End Property

    Public Property HiBatch() As String
        Get
            Return BCUPDT._HiBatch
        End Get
        Set(ByVal value As String)
            BCUPDT._HiBatch = value
        End Set
    End Property

    Public ReadOnly Property ProgramOptionForceDate() As Boolean
        Get
            Return BCUPDT._ProgramOptionForceDate
        End Get
    End Property

    Private Sub GetProgramOptionForceDate()

    End Sub

    Protected Friend Sub LoadUserSecBC(ByVal strValues As String)

        Try

            ' Positions are 1-based: characters 1 to 5 are the flags, 6 to 9 the low batch and 10
            ' to 13 the high batch. For example, YNYNY00100200 gives access Y, super user N,
            ' multiple district Y, odometer N, hi-lo Y, low 0010 and high 0200. A shorter string
            ' leaves the trailing fields shorter or empty rather than failing.
            If BlankStringValue(strValues) = False Then
                BCUPDT._allow_acccess_flag = Mid(strValues, 1, 1)
                BCUPDT._super_user_flag = Mid(strValues, 2, 1)
                BCUPDT._mutiple_district_flag = Mid(strValues, 3, 1)
                BCUPDT._userid_odometer_flag = Mid(strValues, 4, 1)
                BCUPDT._UseHiLoBatch_flag = Mid(strValues, 5, 1)
                BCUPDT._LoBatch = Mid(strValues, 6, 4)
                BCUPDT._HiBatch = Mid(strValues, 10, 4)
            End If

            Me.GetProgramOptionForceDate()

        Catch ex As Exception
        Finally
            ' This runs even if parsing threw, because the Catch swallows errors, so the raw
            ' string is kept whenever it is not blank.
            If BlankStringValue(strValues) = False Then
                BCUPDT._all_dataBC = strValues
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The raw string is returned rather than the parsed fields, so values changed through the
    ''' property setters do not show up here.
    ''' </summary>
    Protected Friend Function ToString() As String

        Return BCUPDT._all_dataBC

    End Function

End Class
