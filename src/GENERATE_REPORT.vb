''' <summary>
''' Tab that CrystalReport's Config item adds to MAINFORM.MDITAB. It names the report and its ID;
''' nothing on it can be changed.
''' </summary>
Public Class GENERATE_REPORT
    Inherits TabPage
    Public REPORTNAME, REPORTID As String
    Dim LReport As New Label With {.AutoSize = True, .Location = New Point(12, 12)}

    Public Sub New()
        Controls.Add(LReport)
    End Sub

    ' The caller sets REPORTNAME and REPORTID before it adds the tab, so the label is filled then.
    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        LReport.Text = "Report : " & REPORTNAME & vbCrLf & "Report ID : " & REPORTID
        MyBase.OnParentChanged(e)
    End Sub
End Class
