' Stand-in for Crystal Reports' Windows Forms viewer control (CrystalDecisions.Windows.Forms).
' Shows the report as the same text that printing writes, read only.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.TextBox

        Private m_ReportSource As Object

        Public Sub New()
            MyBase.New()
            Me.Multiline = True
            Me.ReadOnly = True
            Me.ScrollBars = Global.System.Windows.Forms.ScrollBars.Both
            Me.WordWrap = False
        End Sub

        ''' <summary>The report to show (a ReportDocument).</summary>
        Public Property ReportSource() As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal value As Object)
                m_ReportSource = value
                If TypeOf value Is ReportDocument Then
                    Me.Text = DirectCast(value, ReportDocument).ToText().Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)
                Else
                    Me.Text = ""
                End If
            End Set
        End Property
    End Class

End Namespace
