''' <summary>
''' Screen offering import choices: hovering the Hytek, Rtql and Back buttons swaps each button's
''' background between a glow image and a plain one, and Back hands control to the Startup object
''' held in Daddy.
''' </summary>
Public Class frmImportFrom

    ''' <summary>
    ''' Must be assigned by the owner before Back is clicked, because the click handler calls into
    ''' it with no check.
    ''' </summary>
    Public Daddy As Startup

    Private Sub frmImportFrom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The sender is typed as Button, so one handler serves both import buttons and restyles
    ''' whichever one raised the event.
    ''' </summary>
    Private Sub btnOpen_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnHytek.MouseEnter, btnRtql.MouseEnter
        btn.BackgroundImage = My.Resources.button_big_glow
    End Sub

    Private Sub btnOpen_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnHytek.MouseLeave, btnRtql.MouseLeave
        btn.BackgroundImage = My.Resources.button_big
    End Sub

    ''' <summary>
    ''' Back uses the second image pair, distinct from the one the import buttons use.
    ''' </summary>
    Private Sub btnBack_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseEnter
        btn.BackgroundImage = My.Resources.button2_big_glow
    End Sub

    Private Sub btnBack_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseLeave
        btn.BackgroundImage = My.Resources.button2_big
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Navigation is left to Startup; this form does not close or hide itself here.
        Daddy.LoadStartScreen()

    End Sub

    Private Sub btnHytek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHytek.Click

    End Sub

    Private Sub btnOpen_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHytek.MouseEnter, btnRtql.MouseEnter

    End Sub

    Private Sub btnOpen_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHytek.MouseLeave, btnRtql.MouseLeave

    End Sub

    Private Sub btnRtql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRtql.Click

    End Sub
End Class
