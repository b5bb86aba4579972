Option Strict Off
Option Explicit On

''' <summary>
''' Typed wrapper over the CrAvisoArribo.rpt layout: the arrival notice printed by documentoAvisoArribo.
''' The .rpt was not shipped; the Crystal Reports stand-in shows the data and parameter values
''' the caller hands the report.
''' </summary>
Public Class CrAvisoArribo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CrAvisoArribo.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "VALMELIX.CrAvisoArribo.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
