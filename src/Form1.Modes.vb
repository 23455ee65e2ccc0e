' Adds to Form1 five structures of the same shape, each holding a key, code, name, decimal
' percentage and colour text, whose score method returns that percentage, plus a two-field Diag
' record of a number string and a code.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being a structure, assigning a Mode1 copies all its fields, so changing the copy leaves the
    ''' original untouched.
    ''' </summary>
    Public Structure Mode1

        Public cle1 As String
        Public Code1 As String
        Public Nom1 As String
        Public Pourcentage1 As Decimal
        Public Couleur1 As String

        ''' <summary>
        ''' The score is the stored percentage returned unchanged; a never-set instance gives zero.
        ''' </summary>
        Function Getscore1() As Decimal

            Return Me.Pourcentage1

        End Function


    End Structure
    Public Structure Mode2

        Public cle2 As String
        Public Code2 As String
        Public Nom2 As String
        Public Pourcentage2 As Decimal
        Public Couleur2 As String

        Function Getscore2() As Decimal

            Return Me.Pourcentage2

        End Function


    End Structure
    Public Structure Mode3

        Public cle3 As String
        Public Code3 As String
        Public Nom3 As String
        Public Pourcentage3 As Decimal
        Public Couleur3 As String

        Function Getscore3() As Decimal

            Return Me.Pourcentage3

        End Function
    End Structure
    Public Structure Mode4

        Public cle4 As String
        Public Code4 As String
        Public Nom4 As String
        Public Pourcentage4 As Decimal
        Public Couleur4 As String

        Function Getscore4() As Decimal
            Return Me.Pourcentage4
        End Function


    End Structure
    Public Structure Mode6

        Public cle6 As String
        Public Code6 As String
        Public Nom6 As String
        Public Pourcentage6 As Decimal
        Public Couleur6 As String

        Function Getscore6() As Decimal
            Return Me.Pourcentage6
        End Function


    End Structure
    ''' <summary>
    ''' No is held as a String, so leading zeros in it are kept as given.
    ''' </summary>
    Public Structure Diag

        Public No As String
        Public Code As String

    End Structure
End Class
