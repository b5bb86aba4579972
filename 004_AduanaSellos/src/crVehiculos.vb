' Follows the same pattern for a smaller report. Fixed names locate the embedded CrVehiculos.rpt,
' and five accessors return sections 0 to 4 by position. No parameter accessors are defined, so
' any report parameters are reached through DataDefinition directly.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

Public Class CrVehiculos
    Inherits ReportClass

    Public Sub New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CrVehiculos.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' This prefixed name must match the manifest name of the embedded .rpt. The setters on
            ' all three name properties ignore assignments.
            Return "AduanaSellos.CrVehiculos.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

#Region " Report Sections "

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, as in the other report class.
    ''' </summary>
    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each SectionN maps to index N−1. Reordering sections in the .rpt changes what each
            ' one returns.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

#End Region

End Class
