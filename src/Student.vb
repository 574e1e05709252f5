Imports System.Drawing

Public Class Student
    Public Property Name() As String
    Public Property [Standard]() As String
    ''' <summary>
    ''' Brackets let the reserved word Class serve as a property name.
    ''' </summary>
    Public Property [Class]() As String
    Public Property Birthdate() As Date
    Public Property AadharNumber() As String
    Public Property Photo() As Image
End Class
