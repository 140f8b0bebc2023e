' Stand-in for Crystal Reports, the report engine and its Windows Forms viewer, which no package
' registry serves. It renders nothing: the viewer shows the name of the report that it was given.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Base class of the generated report wrappers.
    ''' </summary>
    Public Class ReportClass
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Viewer control: a label naming the report set as ReportSource.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly reportName As New System.Windows.Forms.Label
        Private source As Object

        Public Sub New()
            reportName.Dock = System.Windows.Forms.DockStyle.Fill
            reportName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Controls.Add(reportName)
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                reportName.Text = If(value Is Nothing, "", value.GetType().Name)
            End Set
        End Property
    End Class
End Namespace
