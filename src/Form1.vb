''' <summary>
''' The handlers name their browser directly, so moving a control to another pane means editing its
''' handler, not only the layout. Button1-4 and the first edit menu drive WebBrowser2, on the Mtgox
''' tab. Button5-8 and ToolStripMenuItem1-7 drive WebBrowser3, on the Btc-e tab. Button9-13,
''' ToolStripMenuItem8-14 and the link buttons drive WebBrowser4, on the Navigation tab.
''' Button30-33, ToolStripMenuItem22-28 and the chat and donation buttons drive WebBrowser5.
''' </summary>
Public Class Form1
 Private Sub MenuStrip1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The address has no scheme, and every fixed address in this form uses the same bare-host
        ' form. The WebBrowser control resolves it, so a full URL can be swapped in without other
        ' changes.
        WebBrowser2.Navigate("www.mtgox.com/login")

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Button6, Button7 and Button8 work only on the history WebBrowser3 builds from this start
        ' page. Each browser keeps its own history, so going back here never reaches pages opened
        ' on other tabs.
        WebBrowser3.Navigate("www.btc-e.com")
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' WebBrowser4 is shared by this button, Button13 and the link buttons. Each click replaces
        ' its page, and Button10 steps back through all of them in order: Button9, then Button16,
        ' then Button10 returns to this page.
        WebBrowser4.Navigate("www.blockchain.info")

    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Navigate("www.community-site.example/bitcoin/news.html")
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        ' Opens the same English chat login page as Button26. The only difference between the two
        ' strings is the trailing space in this one.
        WebBrowser5.Navigate("www.community-site.example/chat/eng/login.php ")

    End Sub
    ''' <summary>
    ''' GoBack returns False and stays on the page when there is no earlier entry, so a click with
    ''' empty history does nothing. GoForward behaves the same at the end of history.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        WebBrowser2.GoBack()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        WebBrowser3.GoBack()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        WebBrowser4.GoBack()
    End Sub

    Private Sub Button35_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.GoBack()
    End Sub
    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        WebBrowser5.GoBack()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Refresh reloads whatever page WebBrowser2 shows now. After Button2 has gone back, it
        ' reloads that earlier page, not the last one loaded.
        WebBrowser2.Refresh()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        WebBrowser3.Refresh()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        WebBrowser4.Refresh()
    End Sub
    Private Sub Button36_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Refresh()
    End Sub
    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        WebBrowser5.Refresh()
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Forward entries exist only after Button2 has gone back. A new navigation, such as
        ' Button1, discards them, and this click then does nothing.
        WebBrowser2.GoForward()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        WebBrowser3.GoForward()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
                ' Typing an address into TextBox1 and pressing Button13 is a new navigation. After
                ' that, nothing is left for this button to move forward to.
                WebBrowser4.GoForward()
    End Sub

    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.GoForward()
    End Sub
    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        WebBrowser5.GoForward()
    End Sub

   
    ''' <summary>
    ''' Document is Nothing until a page has loaded, so every edit command in this form needs a
    ''' loaded page in its browser. The third argument is an enum member, not Nothing, and these
    ''' commands take no value.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        ' Undo acts on the page's own edit history, such as text typed into a form field, not on
        ' navigation. Moving between pages is Button2's job.
        WebBrowser2.Document.ExecCommand("Undo", False, VariantType.Null)
   
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
         WebBrowser3.Document.ExecCommand("Undo", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem16_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("Undo", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
         WebBrowser4.Document.ExecCommand("Undo", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem23_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem23.Click
        WebBrowser5.Document.ExecCommand("Undo", False, VariantType.Null)
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        ' Redo can only re-apply an edit that Undo reversed on the same page. Once a new edit is
        ' made or the page changes, it has nothing to act on.
        WebBrowser2.Document.ExecCommand("Redo", False, VariantType.Null)

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
         WebBrowser3.Document.ExecCommand("Redo", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem10.Click
         WebBrowser4.Document.ExecCommand("Redo", False, VariantType.Null)
     End Sub
    Private Sub ToolStripMenuItem17_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("Redo", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem24_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem24.Click
        WebBrowser5.Document.ExecCommand("Redo", False, VariantType.Null)
    End Sub
    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem.Click
         ' Cut removes the selection and places it on the clipboard. It only has an effect when
         ' the selection is inside an editable element, such as a text box on the page.
         WebBrowser2.Document.ExecCommand("Cut", False, VariantType.Null)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
         WebBrowser3.Document.ExecCommand("Cut", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem11.Click
         WebBrowser4.Document.ExecCommand("Cut", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem18_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("Cut", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem25_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem25.Click
        WebBrowser5.Document.ExecCommand("Cut", False, VariantType.Null)
    End Sub
    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' The clipboard is system-wide, so all five browsers share it. Text copied here can be
        ' pasted through the Paste item of any other tab's menu, for example into a chat box in
        ' WebBrowser5.
        WebBrowser2.Document.ExecCommand("Copy", False, VariantType.Null)

    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
         WebBrowser3.Document.ExecCommand("Copy", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem12.Click
         WebBrowser4.Document.ExecCommand("Copy", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem19_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("Copy", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem26_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem26.Click
        WebBrowser5.Document.ExecCommand("Copy", False, VariantType.Null)
    End Sub
    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        ' Paste inserts clipboard text at the caret of the focused editable element in
        ' WebBrowser2. With no such element focused, the page stays as it is.
        WebBrowser2.Document.ExecCommand("Paste", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
         WebBrowser3.Document.ExecCommand("Paste", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem13.Click
         WebBrowser4.Document.ExecCommand("Paste", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem20_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("Paste", False, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem27_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem27.Click
        WebBrowser5.Document.ExecCommand("Paste", False, VariantType.Null)
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        ' SelectAll selects the whole document, so a following Copy takes all of its text. Unlike
        ' the other edit commands, it passes True as the second argument.
        WebBrowser2.Document.ExecCommand("SelectAll", True, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
         WebBrowser3.Document.ExecCommand("SelectAll", True, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem14_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem14.Click
         WebBrowser4.Document.ExecCommand("SelectAll", True, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem21_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser5.Document.ExecCommand("SelectAll", True, VariantType.Null)
    End Sub
    Private Sub ToolStripMenuItem28_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem28.Click
        WebBrowser5.Document.ExecCommand("SelectAll", True, VariantType.Null)
    End Sub
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' The text is passed exactly as typed, with no scheme added or spaces trimmed. A bare host
        ' like the ones the fixed buttons use therefore behaves the same way as those buttons.
        WebBrowser4.Navigate(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Link buttons load into WebBrowser4 and leave TabControl1 on whatever tab is showing. A user
    ''' on another tab sees no change until they switch.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        WebBrowser4.Navigate("www.community-site.example/index.php?/forum/41-news/")

    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
           ' Like Button14, this only loads the page into WebBrowser4. The page stays hidden until
           ' the user switches to that tab.
           WebBrowser4.Navigate("www.community-site.example/index.php?/forum/40-beldalix-world-wide/")


    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        WebBrowser4.Navigate("www.facebook.com/Beldalix")
    End Sub

    Private Sub Button38_Click(sender As System.Object, e As System.EventArgs) Handles Button38.Click
        WebBrowser4.Navigate("www.twitter.com/BeldaLix")

    End Sub
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        WebBrowser4.Navigate("www.coinsclass.com")


    End Sub
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        WebBrowser4.Navigate("www.bitcointalk.org/index.php")

    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        WebBrowser4.Navigate("www.community-site.example/index.php?/forum/52-advertiser")


    End Sub
    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        WebBrowser4.Navigate("www.community-site.example/index.php?/forum/25-beldalix-support/")
    End Sub

    ''' <summary>
    ''' Chat buttons reuse WebBrowser5 and replace the current room. Button31-33 walk that one
    ''' shared history across all rooms.
    ''' </summary>
    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
         ' Each room is a login.php page under its own folder beneath chat, here eng. Adding a
         ' room needs a new button and a handler with its own Handles clause naming that button.
         WebBrowser5.Navigate("www.community-site.example/chat/eng/login.php")

    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
          WebBrowser5.Navigate("www.community-site.example/chat/pt/login.php")

    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
          WebBrowser5.Navigate("www.community-site.example/chat/esp/login.php")

    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
         WebBrowser5.Navigate("www.community-site.example/chat/dtc/login.php")

    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
         WebBrowser5.Navigate("www.community-site.example/chat/chn/login.php")

    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
         WebBrowser5.Navigate("www.community-site.example/chat/rus/login.php")

    End Sub

    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
         WebBrowser5.Navigate("www.community-site.example/chat/ita/login.php")

    End Sub

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
            WebBrowser5.Navigate("www.community-site.example/chat/rom/login.php")

    End Sub

   
  
    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
          ' The int and int2 folders are distinct, so Button28 and Button29 open different rooms.
          ' Both replace whichever room WebBrowser5 showed before.
          WebBrowser5.Navigate("www.community-site.example/chat/int/login.php")

    End Sub

    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        WebBrowser5.Navigate("www.community-site.example/chat/int2/login.php")


    End Sub

    ''' <summary>
    ''' Only the Handles clause wires a handler, and the _1 suffix is just part of the name.
    ''' Donation buttons also load into WebBrowser5, so opening one leaves the chat room, and
    ''' Button31 goes back to it. The query string is already percent-encoded, so edit it in encoded
    ''' form.
    ''' </summary>
    Private Sub Button36_Click_1(sender As System.Object, e As System.EventArgs) Handles Button36.Click
        ' The query is a set of name=value pairs joined by ampersands. Adding a field means
        ' appending another pair, with its value percent-encoded like the existing ones.
        WebBrowser5.Navigate("www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donate%40mail%2eexample&lc=US&item_name=BeldaLix&no_note=0&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHostedGuest")


    End Sub

    Private Sub Button35_Click_1(sender As System.Object, e As System.EventArgs) Handles Button35.Click
        ' Button35's clicks arrive here through this Handles clause. The page loads into
        ' WebBrowser5 like a chat room, so it replaces the current room and Button31 leads back to
        ' it.
        WebBrowser5.Navigate("www.community-site.example/bitcoin/perfect.html")

    End Sub

    Private Sub Button34_Click_1(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        ' Button34's clicks arrive here and load a page from the same folder as Button35's. It
        ' also goes into WebBrowser5 and joins that browser's single history.
        WebBrowser5.Navigate("www.community-site.example/bitcoin/pagse.html")


    End Sub
End Class
