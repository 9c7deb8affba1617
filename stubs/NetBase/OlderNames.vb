' Stand-in for the maker's framework library under its older names (TELTANORSystem.QSSNETBase and
' QSSSystem.*). They derive from or hand on to the TELTANOR classes; nothing is implemented twice.
Namespace TELTANORSystem.QSSNETBase

    Public Class TELTANORClass
        Public Shared Sub RegisterMainForm(ByVal mainForm As Form)
            TELTANORNetBase.TELTANORClass.RegisterMainForm(mainForm)
        End Sub

        Public Shared ReadOnly Property UserName As String
            Get
                Return TELTANORNetBase.TELTANORClass.UserName
            End Get
        End Property

        Public Shared ReadOnly Property UserDiNo As String
            Get
                Return TELTANORNetBase.TELTANORClass.UserDiNo
            End Get
        End Property

        Public Shared ReadOnly Property UserYear As String
            Get
                Return TELTANORNetBase.TELTANORClass.UserYear
            End Get
        End Property

        Public Shared ReadOnly Property UserSite As String
            Get
                Return TELTANORNetBase.TELTANORClass.UserSite
            End Get
        End Property
    End Class

    Public Class CoreRoutines
        Public Shared Function GetFixedLengthString(ByVal value As Object, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = False) As String
            Return TELTANORNetBase.CoreRoutines.GetFixedLengthString(value, length, padChar, padRight)
        End Function
    End Class

End Namespace

Namespace QSSSystem.QSSNetBase

    Public Interface ITerminator
        Inherits TELTANORSystem.TELTANORNetBase.ITerminator
    End Interface

    Public Class CoreRoutines
        Public Shared Function GetFixedLengthString(ByVal value As Object, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = False) As String
            Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(value, length, padChar, padRight)
        End Function
    End Class

    Public Class QSSClass
        Public Shared Function ProcessRequestForUSERSEC(ByVal program As String, ByVal start As Integer, ByVal length As Integer) As String
            Return TELTANORSystem.TELTANORNetBase.TELTANORClass.ProcessRequestForUSERSEC(program, start, length)
        End Function

        Public Shared ReadOnly Property UserDiNo As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
            End Get
        End Property

        Public Shared ReadOnly Property UserYear As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
            End Get
        End Property

        Public Shared ReadOnly Property UserSite As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite
            End Get
        End Property
    End Class

    Public Class QSSGlobal
        Public Shared Sub CloseProgress()
            TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
        End Sub

        Public Shared Function GetQSSIcon(ByVal iconName As String) As Icon
            Return TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon(iconName)
        End Function
    End Class

    Public Class QSSXDSProxy
        Inherits TELTANORSystem.TELTANORNetBase.TELTANORXDSProxy
    End Class

End Namespace

Namespace QSSSystem.Databases.GLDSYS

    Public Class M_IC_RULE
        Inherits TELTANORSystem.Databases.GLDSYS.M_IC_RULE
    End Class

End Namespace
