' Compares two objects for sorting using late-bound > operators.
Imports System
Imports System.Collections

Public Class ComparerClass
    Implements IComparer


    Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
       Implements IComparer.Compare
        ' For x=3, y=5, this returns -1.
        Return If(x > y, 1, If(y > x, -1, 0))
    End Function

End Class
