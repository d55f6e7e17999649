' Opens a small site picker beside frmMain and, on each site button, turns frmMain's search box
' into a search on that site. Each of the four site handlers follows the same steps on frmMain:
' call HideSearchPanels, show and dock that site's panel, navigate its browser to a URL built from
' cboSearch, and store that browser in the shared theBrowserTOZOOM. The picker stays open after a
' search until Close is pressed. Hover handlers switch each button between Crimson and Gold.
Option Strict Off
Option Explicit On

Public Class frmYIDIO

    Private Sub frmYIDIO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Inside the bottom-right corner of frmMain. Example: main at Left 100 and 1000 wide, picker
        ' 330 gives Left = 100 + 1000 - 330 - 15 = 755.
        Me.Left = frmMain.Left + frmMain.Width - Me.Width - 15
        ' The bottom margin is 30 rather than 15. Example: main at Top 50 and 700 high, picker 200
        ' gives Top = 50 + 700 - 200 - 30 = 520.
        Me.Top = frmMain.Top + frmMain.Height - Me.Height - 30
    End Sub

    Private Sub btnYIDIO_Viooz_Click(sender As Object, e As EventArgs) Handles btnYIDIO_Viooz.Click
        With frmMain
            ' HideSearchPanels runs before the chosen panel is made visible, so that panel stays
            ' shown after the call.
            .HideSearchPanels()
            .pnlVioozSearch.Visible = True
            ' Fill docking makes the panel take up all the free space of its container.
            .pnlVioozSearch.Dock = DockStyle.Fill
            ' The text is URL-encoded, spaces turned into "+" ("big fish" becomes "big+fish"), as
            ' for the other sites.
            .brwVioozSearch.Navigate("http://viooz.ac/search?q=" & System.Net.WebUtility.UrlEncode(.cboSearch.Text) & "&s=t")
            ' theBrowserTOZOOM is left pointing at the browser for the last site picked.
            theBrowserTOZOOM = .brwVioozSearch
        End With
    End Sub

    Private Sub btnYIDIO_VeeHD_Click(sender As Object, e As EventArgs) Handles btnYIDIO_VeeHD.Click
        With frmMain
            .HideSearchPanels()
            .pnlVeeHDSearch.Visible = True
            .pnlVeeHDSearch.Dock = DockStyle.Fill
            .brwVeeHDSearch.Navigate("http://veehd.com/search?q=" & System.Net.WebUtility.UrlEncode(.cboSearch.Text))
            theBrowserTOZOOM = .brwVeeHDSearch
        End With
    End Sub

    Private Sub btnYIDIO_Levidia_Click(sender As Object, e As EventArgs) Handles btnYIDIO_Levidia.Click
        With frmMain
            .HideSearchPanels()
            .pnlLevidiaSearch.Visible = True
            .pnlLevidiaSearch.Dock = DockStyle.Fill
            .brwLevidiaSearch.Navigate("http://www.levidia.ch/search.php?q=" & System.Net.WebUtility.UrlEncode(.cboSearch.Text))
            theBrowserTOZOOM = .brwLevidiaSearch
        End With
    End Sub

    Private Sub btnYIDIO_StageVU_Click(sender As Object, e As EventArgs) Handles btnYIDIO_StageVU.Click
        With frmMain
            .HideSearchPanels()
            .pnlStageVUSearch.Visible = True
            .pnlStageVUSearch.Dock = DockStyle.Fill
            ' This site takes the text in "for" and adds a fixed "in=Videos" parameter.
            .brwStageVUSearch.Navigate("http://stagevu.com/search?for=" & System.Net.WebUtility.UrlEncode(.cboSearch.Text) & "&in=Videos")
            theBrowserTOZOOM = .brwStageVUSearch
        End With
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Only the picker closes; frmMain keeps the panel and page it was last given.
        Me.Close()
    End Sub

    Private Sub btnYIDIO_Viooz_MouseEnter(sender As Object, e As EventArgs) Handles btnYIDIO_Viooz.MouseEnter
        ' Each Enter handler has a matching Leave that puts back Gold, so a new site button needs
        ' both.
        Me.btnYIDIO_Viooz.ForeColor = Color.Crimson
    End Sub

    Private Sub btnYIDIO_Viooz_MouseLeave(sender As Object, e As EventArgs) Handles btnYIDIO_Viooz.MouseLeave
        Me.btnYIDIO_Viooz.ForeColor = Color.Gold
    End Sub

    Private Sub btnYIDIO_VeeHD_MouseEnter(sender As Object, e As EventArgs) Handles btnYIDIO_VeeHD.MouseEnter
        Me.btnYIDIO_VeeHD.ForeColor = Color.Crimson
    End Sub

    Private Sub btnYIDIO_VeeHD_MouseLeave(sender As Object, e As EventArgs) Handles btnYIDIO_VeeHD.MouseLeave
        Me.btnYIDIO_VeeHD.ForeColor = Color.Gold
    End Sub

    Private Sub btnYIDIO_Levidia_MouseEnter(sender As Object, e As EventArgs) Handles btnYIDIO_Levidia.MouseEnter
        Me.btnYIDIO_Levidia.ForeColor = Color.Crimson
    End Sub

    Private Sub btnYIDIO_Levidia_MouseLeave(sender As Object, e As EventArgs) Handles btnYIDIO_Levidia.MouseLeave
        Me.btnYIDIO_Levidia.ForeColor = Color.Gold
    End Sub

    Private Sub btnYIDIO_StageVU_MouseEnter(sender As Object, e As EventArgs) Handles btnYIDIO_StageVU.MouseEnter
        Me.btnYIDIO_StageVU.ForeColor = Color.Crimson
    End Sub

    Private Sub btnYIDIO_StageVU_MouseLeave(sender As Object, e As EventArgs) Handles btnYIDIO_StageVU.MouseLeave
        Me.btnYIDIO_StageVU.ForeColor = Color.Gold
    End Sub
End Class
