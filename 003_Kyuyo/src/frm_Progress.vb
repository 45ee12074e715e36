''' <summary>
''' Progress dialog form that only runs its designer initialization on construction.
''' </summary>
Public Class frm_Progress

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
