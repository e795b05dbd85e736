Option Strict Off
Option Explicit On

''' <summary>
''' Typed wrapper for the embedded CRAppointments.rpt report layout.
''' </summary>
Public Class CRAppointments
Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            Return "CRAppointments.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
