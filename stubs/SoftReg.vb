' Stand-in for HDFrame.SoftReg, the maker's licence check, which can't be had here. It derives a
' request key from this machine and the reg code, and refuses every answer key: it makes no key
' and lets no key, setting or date pass, and it grants no term.
Imports System.Security.Cryptography
Imports System.Text

Namespace HDFrame.SoftReg

    Public Interface IHDSoftReg
        Property Answerkey() As String
        ReadOnly Property Requestkey() As String
        ReadOnly Property ExpirationDate() As Date
        ReadOnly Property RemainingTerm() As Integer
        Function Check() As Boolean
        Function Check(ByVal key As String) As Boolean
    End Interface

    Public Class SRFactory
        Public Shared Function SoftReg(ByVal regCode As String, ByVal generalKey As String) As IHDSoftReg
            Return New RefusingSoftReg(regCode)
        End Function
    End Class

    Friend Class RefusingSoftReg
        Implements IHDSoftReg

        Private ReadOnly _Requestkey As String
        Private _Answerkey As String

        Public Sub New(ByVal regCode As String)
            Using sha As SHA256 = SHA256.Create()
                Dim hash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName & "|" & regCode))
                _Requestkey = regCode & "-" & BitConverter.ToString(hash, 0, 8).Replace("-", "")
            End Using
            _Answerkey = If(HDFrame.Setting.GetValue("ProductKey", "AnswerKey"), String.Empty)
        End Sub

        Public Property Answerkey() As String Implements IHDSoftReg.Answerkey
            Get
                Return _Answerkey
            End Get
            Set(ByVal value As String)
                _Answerkey = value
            End Set
        End Property

        Public ReadOnly Property Requestkey() As String Implements IHDSoftReg.Requestkey
            Get
                Return _Requestkey
            End Get
        End Property

        Public ReadOnly Property ExpirationDate() As Date Implements IHDSoftReg.ExpirationDate
            Get
                Return Date.Today
            End Get
        End Property

        Public ReadOnly Property RemainingTerm() As Integer Implements IHDSoftReg.RemainingTerm
            Get
                Return (ExpirationDate - Date.Today).Days
            End Get
        End Property

        ''' <summary>Always refuses: the maker's check can't be had here.</summary>
        Public Function Check() As Boolean Implements IHDSoftReg.Check
            Return False
        End Function

        Public Function Check(ByVal key As String) As Boolean Implements IHDSoftReg.Check
            _Answerkey = key
            Return Check()
        End Function
    End Class

End Namespace
