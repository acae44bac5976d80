Imports System.Xml.XPath

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Member Variables"

#End Region

End Class
