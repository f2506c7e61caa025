' Entity keyed by an Integer Id that pairs an update date with a version number.
Imports System.ComponentModel.DataAnnotations

Public Class UpdateControl
    <Key>
    Public Property Id() As Integer
    Public Property UpdateDate() As Date
    Public Property Version() As Integer
End Class
