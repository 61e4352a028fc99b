' Checks that the 1095-B panel is visible and enabled, that its three tab captions come in order,
' and that the name, TIN, birth date and month boxes for the two covered-individual lines sit on
' the second and third tabs. FormWindow enters no recipients for this form.
Imports LanraNix.TaxSoftware.View
Imports Xunit

''' <summary>
''' The 1095-B panel on its window (FormWindow).
''' </summary>
Public Class IrsForm1095BTests
    Inherits FormWindow

    Sub New()
        MyBase.New(Function(host) host.mnu1095B)
    End Sub

    <Fact>
    Public Sub ItsTabsHoldTheLinesOfThePayersCoveredIndividuals()
        Dim panel As IrsForm1095Buc = _list.IrsForm1095Buc1
        ' Walks up the Parent chain to the nearest TabPage, or returns Nothing when the control
        ' sits on no tab.
        Dim tabOf = Function(control As Control) As Control
                        Do Until control Is Nothing OrElse TypeOf control Is TabPage
                            control = control.Parent
                        Loop
                        Return control
                    End Function
        Assert.True(panel.Visible AndAlso panel.Enabled)
        Assert.Equal({"Part I, II & III", "Part IV", "Part IV (continued)"}, panel.TabControl1.TabPages.Cast(Of TabPage).Select(Function(tab) tab.Text.Trim))
        For Each control As Control In {panel.txtL17_Name, panel.txtL17_TIN, panel.DtpL17_Dob, panel.chkIs17AllMonths, panel.chkIs17Jan, panel.chkIs17Dec}
            Assert.Same(panel.TabPage2, tabOf(control))
        Next
        For Each control As Control In {panel.txtL34_Name, panel.txtL34_TIN, panel.DtpL34_Dob, panel.chkIs34AllMonths, panel.chkIs34Jan, panel.chkIs34Dec}
            Assert.Same(panel.TabPage3, tabOf(control))
        Next
    End Sub
End Class
