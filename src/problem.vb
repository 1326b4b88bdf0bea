''' <summary>
''' One arithmetic problem's operands, result and sign, with attempt stage and flags.
''' </summary>
Public Class problem
    Public num1 As Integer
    Public num2 As Integer
    Public result As Integer
    Public sign As String
    Public stage As String = "first try"
    Public foundProblem As Boolean = False
    Public foundSelectios As Boolean = False
End Class
