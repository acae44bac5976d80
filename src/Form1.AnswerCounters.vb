Imports System.Xml.XPath

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Member Variables"

    Private TotalAnswers As Integer
    Private CorrectAnswers As Integer
    Private WrongAnswers As Integer

#End Region

    ''' <summary>
    ''' The share of right answers as a whole-number percentage, such as "67" for 2 of 3.
    ''' </summary>
    Private Function HitRate(ByVal correct As Integer, ByVal total As Integer) As String
        Return CStr(Math.Round(correct * 100 / total, MidpointRounding.AwayFromZero))
    End Function

End Class
