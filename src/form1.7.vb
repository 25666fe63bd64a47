Imports System.Math

Partial Public Class form1
    Inherits System.Windows.Forms.Form

#Region "First Tier Gen Components"

#End Region

End Class
