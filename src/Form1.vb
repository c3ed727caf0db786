''' <summary>
''' Hosts a tabbed web browser in which each tab page holds one docked CustomBrowser, and the page
''' and the browser point at each other through their Tag properties. Almost every handler reaches
''' the active browser by casting TabControl1.SelectedTab.Tag, so the form needs a selected page
''' whose Tag is a CustomBrowser at all times. The startup tab and each new tab open the address
''' stored in My.Settings.Link. The same setting also picks the search engine for the search box.
''' Toolbar buttons move through history, open fixed sites in the current tab, close tabs or show
''' other forms.
''' </summary>
Public Class Form1


 ''' <summary>
 ''' Builds a browser and a tab page, links each to the other through Tag, adds the page to
 ''' TabControl1 and starts loading Url. The page's Tag is what every other handler reads to find
 ''' its browser, so a page added any other way would make those casts fail.
 ''' </summary>
 Public Sub AddTab(ByRef Url As String, ByRef TabControl As TabControl)
        Dim MyBr As New CustomBrowser
        Dim MyTP As New TabPage

        MyBr.Tag = MyTP
        MyTP.Tag = MyBr
        TabControl1.TabPages.Add(MyTP)
        MyTP.Controls.Add(MyBr)
        ' Fill makes the browser resize with its tab page.
        MyBr.Dock = DockStyle.Fill
        MyBr.Navigate(Url)
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        ' Acts only on the selected tab's browser; each tab keeps its own history.
        CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser).GoForward()
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser).GoBack()
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser).Refresh()
    End Sub

    Private Sub BunifuImageButton4_Click(sender As Object, e As EventArgs) Handles BunifuImageButton4.Click
        CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser).Stop()
    End Sub

    Private Sub BunifuImageButton5_Click(sender As Object, e As EventArgs) Handles BunifuImageButton5.Click
        ' A new tab starts at the home address kept in My.Settings.Link.
        AddTab(My.Settings.Link, Me.TabControl1)
    End Sub

    Private Sub BunifuImageButton9_Click(sender As Object, e As EventArgs) Handles BunifuImageButton9.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        If My.Settings.Link = "google.com" Then
            selectedBrowser.Navigate("https://www.google.com/search?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

        ElseIf My.Settings.Link = "bing.com" Then
            selectedBrowser.Navigate("https://www.bing.com/search?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

        ElseIf My.Settings.Link = "duckduckgo.com" Then
            selectedBrowser.Navigate("https://duckduckgo.com/?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

        Else
            MsgBox("Use Link box!")

        End If

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        ' Keeps the address box in step with the tab just shown; Url?. yields Nothing instead of
        ' throwing when that browser has no URL yet.
        BunifuMaterialTextbox2.Text = selectedBrowser.Url?.ToString()

    End Sub

    Private Sub BunifuImageButton6_Click(sender As Object, e As EventArgs) Handles BunifuImageButton6.Click
        ' Closing the last tab closes the whole form instead, so the tab control never ends up
        ' empty and SelectedTab stays set for the other handlers.
        If Me.TabControl1.TabPages.Count = 1 Then
            Me.Close()
            Exit Sub
        Else
        End If
        ' The page is captured before removal, because removing it changes SelectedTab.
        Dim ClosedTab As TabPage = Me.TabControl1.SelectedTab
        Me.TabControl1.TabPages.Remove(ClosedTab)
        ' A removed page is not disposed by the TabControl; disposing it also disposes its browser.
        ClosedTab.Dispose()

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddTab(My.Settings.Link, Me.TabControl1)
        ' Only the exact values LightMD and DarkMD change the background; any other value keeps
        ' the colour set in the designer.
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = System.Drawing.Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = System.Drawing.Color.DimGray
        End If

    End Sub

    Private Sub BunifuImageButton8_Click(sender As Object, e As EventArgs) Handles BunifuImageButton8.Click
        settings.Show()
    End Sub

    Private Sub BunifuImageButton10_Click(sender As Object, e As EventArgs) Handles BunifuImageButton10.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        ' The address box text goes to Navigate exactly as typed, with no escaping and no scheme
        ' added; pressing Enter in that box does the same.
        selectedBrowser.Navigate(BunifuMaterialTextbox2.Text)
    End Sub

    Private Sub BunifuImageButton7_Click_1(sender As Object, e As EventArgs)
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("web.whatsapp.com")
    End Sub

    ''' <summary>
    ''' Quick-link buttons load a fixed site into the current tab rather than opening a new one.
    ''' </summary>
    Private Sub BunifuImageButton11_Click(sender As Object, e As EventArgs) Handles BunifuImageButton11.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("amazon.com")
    End Sub

    Private Sub BunifuImageButton12_Click(sender As Object, e As EventArgs)
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("discord.com/channels/@me")
    End Sub

    Private Sub BunifuImageButton13_Click(sender As Object, e As EventArgs) Handles BunifuImageButton13.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("facebook.com")
    End Sub

    Private Sub BunifuImageButton14_Click(sender As Object, e As EventArgs) Handles BunifuImageButton14.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("gmail.com")
    End Sub

    Private Sub BunifuImageButton15_Click(sender As Object, e As EventArgs) Handles BunifuImageButton15.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("instagram.com")
    End Sub

    Private Sub BunifuImageButton16_Click(sender As Object, e As EventArgs) Handles BunifuImageButton16.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("office.com")
    End Sub

    Private Sub BunifuImageButton17_Click(sender As Object, e As EventArgs) Handles BunifuImageButton17.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("youtube.com")
    End Sub

    Private Sub BunifuImageButton18_Click(sender As Object, e As EventArgs) Handles BunifuImageButton18.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("twitch.tv")
    End Sub

    Private Sub BunifuImageButton19_Click(sender As Object, e As EventArgs)
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("twitter.com")
    End Sub

    Private Sub BunifuImageButton21_Click(sender As Object, e As EventArgs) Handles BunifuImageButton21.Click
        Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
        selectedBrowser.Navigate("web.telegram.org")
    End Sub

    Private Sub BunifuImageButton20_Click(sender As Object, e As EventArgs) Handles BunifuImageButton20.Click
        crntimer.Show()
    End Sub

    Private Sub BunifuImageButton22_Click(sender As Object, e As EventArgs) Handles BunifuImageButton22.Click
        ' IsAvailable reports whether any network connection is up; it contacts no host, so it
        ' does not prove a site can be reached.
        If My.Computer.Network.IsAvailable Then
            MsgBox("Internet Connection: True")
        Else
            MsgBox("Internet Connection: False")
        End If

    End Sub

    Private Sub BunifuImageButton23_Click(sender As Object, e As EventArgs) Handles BunifuImageButton23.Click
        calc.Show()
    End Sub

    Private Sub BunifuImageButton24_Click(sender As Object, e As EventArgs) Handles BunifuImageButton24.Click
        clock.Show()
    End Sub

    Private Sub BunifuImageButton25_Click(sender As Object, e As EventArgs) Handles BunifuImageButton25.Click
        feedback.Show()
    End Sub

    Private Sub BunifuImageButton26_Click(sender As Object, e As EventArgs) Handles BunifuImageButton26.Click
        notepad.Show()
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs)
        Me.Close
    End Sub

    Private Sub BunifuImageButton28_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BunifuMaterialTextbox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles BunifuMaterialTextbox1.KeyPress
        ' Enter in the search box repeats the search button's engine choice, so any change to the
        ' list of engines has to be made in both places.
        If e.KeyChar = ControlChars.Cr Then
            Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
            If My.Settings.Link = "google.com" Then
                selectedBrowser.Navigate("https://www.google.com/search?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

            ElseIf My.Settings.Link = "bing.com" Then
                selectedBrowser.Navigate("https://www.bing.com/search?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

            ElseIf My.Settings.Link = "duckduckgo.com" Then
                selectedBrowser.Navigate("https://duckduckgo.com/?q=" & Uri.EscapeDataString(BunifuMaterialTextbox1.Text))

            Else
                MsgBox("Use Link box!")
            End If
        Else
        End If
    End Sub

    Private Sub BunifuMaterialTextbox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles BunifuMaterialTextbox2.KeyPress
        ' Enter in the address box navigates the current tab to the typed text.
        If e.KeyChar = ControlChars.Cr Then
            Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
            selectedBrowser.Navigate(BunifuMaterialTextbox2.Text)
        End If
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter here only reloads the current tab; the box's text is never read.
        If e.KeyChar = ControlChars.Cr Then
            Dim selectedBrowser As CustomBrowser = CType(Me.TabControl1.SelectedTab.Tag, CustomBrowser)
            selectedBrowser.Refresh()
        End If
    End Sub
End Class
