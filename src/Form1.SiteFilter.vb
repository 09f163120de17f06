Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports WebKit
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.WebBrowser
Imports Microsoft.Win32.RegistryKey
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the address text, so each keystroke and each programmatic change of
    ''' the text repeats all checks. It runs the site filter (only when UseSmartBrowse is on), then
    ''' picks the site toolbar, then sets the encryption indicator, in that order.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        ' When UseSmartBrowse is off, the whole filter block is skipped. The toolbar and
        ' encryption updates below still run.
        If My.Settings.UseSmartBrowse = True Then
            If InStr(ToolStripComboBox1.Text, "youareanidiot.org") Then
                ' DangerousSite takes no arguments, so it cannot tell which rule matched. Every
                ' string in this list leads to the same call, and rules differ only in the text
                ' they look for.
                DangerousSite()
            End If
            ' Warning and blanking are separate If blocks testing the same string, so both happen
            ' for one match: the warning first, then the current tab goes to about:blank.
            If InStr(ToolStripComboBox1.Text, "youareanidiot.org") Then
                ' This assumes the first control on the selected tab is a WebKitBrowser.
                ' DirectCast throws if it is any other type, and the call fails if no tab is
                ' selected.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If
            ' With Option Compare Binary, the Visual Basic default, InStr compares characters
            ' exactly. The same host typed with capital letters returns 0, and this rule does not
            ' fire.
            If InStr(ToolStripComboBox1.Text, "stop-sign.com") Then
                DangerousSite()
            End If
            ' The blanking test repeats the InStr call instead of sharing a result with the test
            ' above. A changed or new host in this style must be edited in both Ifs of the pair,
            ' or warning and blanking stop matching the same addresses.
            If InStr(ToolStripComboBox1.Text, "stop-sign.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' Every rule is its own If rather than an ElseIf. An address that contains several
            ' listed strings triggers the warning and the blanking once per matching rule.
            If InStr(ToolStripComboBox1.Text, "17ebook.com") Then
                ' Only containment is tested, not where the string sits. The rule also fires when
                ' the host appears in a path or query, for example a search address whose query
                ' text includes this name.
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "17ebook.com") Then
                ' Since the handler runs on every change, each further keystroke while the text
                ' still contains the string repeats the warning and sends the tab to the blank
                ' page again.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' An empty address makes InStr return 0 for every rule in this block, so clearing the
            ' box causes no filter action. The code then falls through to the default toolbar and
            ' the unencrypted indicator.
            If InStr(ToolStripComboBox1.Text, "aladel.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "aladel.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' A match here does not end the handler. All later rules are still evaluated on the
            ' same text, and the toolbar and indicator code below runs after them.
            If InStr(ToolStripComboBox1.Text, "bpwhamburgorchardpark.org") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "bpwhamburgorchardpark.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' Rules can be reordered without changing which addresses are caught, because every
            ' rule is tested on every change. Order only decides the sequence of warnings when one
            ' address matches several rules.
            If InStr(ToolStripComboBox1.Text, "clicnews.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "clicnews.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' To add a host in this first style, copy a whole pair of Ifs and change both strings.
            ' That keeps the warning-then-blank order used by the rules around it.
            If InStr(ToolStripComboBox1.Text, "dfwdiesel.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "dfwdiesel.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "divineenterprises.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "divineenterprises.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' The dot and the ending are part of the string, so the same name under a different
            ' ending does not contain it and is not caught by this rule.
            If InStr(ToolStripComboBox1.Text, "fantasticfilms.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "fantasticfilms.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' The whole compound name must appear without breaks. A spelling with hyphens or
            ' spaces between its words returns 0 here.
            If InStr(ToolStripComboBox1.Text, "gardensrestaurantandcatering.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "gardensrestaurantandcatering.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "ginedis.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ginedis.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' InStr checks characters, not host boundaries, so a short entry also fires inside
            ' longer names. For "xgncr.org" InStr returns 2, because the listed string starts at
            ' the second character.
            If InStr(ToolStripComboBox1.Text, "gncr.org") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "gncr.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "testviruspage.hp5") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "testviruspage.hp5") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' Every test reads ToolStripComboBox1.Text afresh, so each rule works on the text as
            ' it is at the moment that test runs.
            If InStr(ToolStripComboBox1.Text, "sportsmansclub.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "sportsmansclub.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "seksburada.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "seksburada.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "mactep.org") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "mactep.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "hdvideoforums.org") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "hdvideoforums.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This string is also tested above. A matching address therefore gets the warning and
            ' the blank page twice.
            If InStr(ToolStripComboBox1.Text, "divineenterprises.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "divineenterprises.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            If InStr(ToolStripComboBox1.Text, "teamclouds.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "teamclouds.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' Entries with country endings such as ".ru" are matched exactly like the rest. No
            ' rule treats any ending specially.
            If InStr(ToolStripComboBox1.Text, "pronline.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "pronline.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "yt118.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "yt118.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "genealogy-site.example") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "genealogy-site.example") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            If InStr(ToolStripComboBox1.Text, "xnescat.info") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "xnescat.info") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This string is also tested above, so a match is handled twice.
            If InStr(ToolStripComboBox1.Text, "gncr.org") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "gncr.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This string is also tested above, so a match is handled twice.
            If InStr(ToolStripComboBox1.Text, "ginedis.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ginedis.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "hihanin.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "hihanin.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' Any address containing this host also contains "livejasmin.com" below, so it
            ' triggers both rules.
            If InStr(ToolStripComboBox1.Text, "creatives.livejasmin.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "creatives.livejasmin.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "s.megaclick.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "s.megaclick.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This rule needs the whole "d3." label in front of the domain. Other hosts under the
            ' same domain without that label return 0 here.
            If InStr(ToolStripComboBox1.Text, "d3.zedo.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "d3.zedo.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This host is tested again in the later block, where the blanking runs before the
            ' warning, so a match gets both kinds of handling in one event.
            If InStr(ToolStripComboBox1.Text, "am10.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "am10.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "ringtonepartner.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ringtonepartner.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "mpnrs.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "mpnrs.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This rule and the next share the "rts." label but differ in the domain after it.
            ' Each full string is checked on its own, and neither covers the other.
            If InStr(ToolStripComboBox1.Text, "rts.sparkstudios.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "rts.sparkstudios.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "rts.pgmediaserve.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "rts.pgmediaserve.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This shorter string also covers every subdomain of the host, including the one
            ' tested above.
            If InStr(ToolStripComboBox1.Text, "livejasmin.com") Then
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "livejasmin.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "adonweb.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "adonweb.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' This eight-character entry also matches any longer host that ends in the same
            ' characters, as with the other short entries.
            If InStr(ToolStripComboBox1.Text, "mgid.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "mgid.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "d.yieldmanager.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ad.yieldmanager.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "tds.traforet.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "tds.traforet.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "exoplanetwar.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "exoplanetwar.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            If InStr(ToolStripComboBox1.Text, "liveundnackt.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "liveundnackt.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "xhamstercams.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "xhamstercams.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "rusensation.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "rusensation.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' Multi-label hosts must appear with every label in sequence. The same domain reached
            ' through another subdomain does not match this rule.
            If InStr(ToolStripComboBox1.Text, "hit.trafficholder.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "hit.trafficholder.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' For this long host, every one of its dot-separated labels must be present in this
            ' exact order for InStr to return a nonzero position.
            If InStr(ToolStripComboBox1.Text, "wmedia.rotator.hadj7.adjuggler.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "wmedia.rotator.hadj7.adjuggler.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This address is matched as plain text like the host names. It also fires when these
            ' characters sit inside a longer number or string.
            If InStr(ToolStripComboBox1.Text, "209.222.8.217") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "209.222.8.217") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "letitbit.net") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "letitbit.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "adscale.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "adscale.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "epic.secureintl.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "epic.secureintl.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "ilivid.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ilivid.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            If InStr(ToolStripComboBox1.Text, "pornbanana.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "pornbanana.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This host is listed again in the later block, so a match also gets that rule's
            ' blank-then-warn handling in the same event.
            If InStr(ToolStripComboBox1.Text, "webalta.ru") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "webalta.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' This rule and the later one for the same name under ".it" are independent. Neither
            ' string contains the other, so each ending has to be listed.
            If InStr(ToolStripComboBox1.Text, "partypoker.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "partypoker.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "xvideoslive.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "xvideoslive.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "clicksor.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "clicksor.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            If InStr(ToolStripComboBox1.Text, "adultfriendfinder.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "adultfriendfinder.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If

            ' This is the last rule in the warn-then-blank style. Rules added after it follow the
            ' single-If pattern that starts below.
            If InStr(ToolStripComboBox1.Text, "testerco.com") Then
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "testerco.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
            End If


            ' From here on, each rule blanks the tab before calling DangerousSite in a single If.
            ' The earlier rules warn first and blank afterwards. Keep this in mind if
            ' DangerousSite's behaviour depends on what the tab shows.
            If InStr(ToolStripComboBox1.Text, "opendownload.de") Then
                ' In this style one InStr result decides both the navigation and the warning, so
                ' there is only one string per rule to keep in step.
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                ' DangerousSite runs after the cast here, so if DirectCast throws, this rule's
                ' warning is not reached. In the earlier style the warning has already run by the
                ' time the cast happens.
                DangerousSite()
            End If
            ' Adding a rule in this style needs a single If with both calls inside it, in this
            ' order, to match its neighbours.
            If InStr(ToolStripComboBox1.Text, "goldsdepot.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "meendo.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "sendori.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "wisedownloads.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' This host is also tested in the earlier block. A match gets both that rule's
            ' handling and this one.
            If InStr(ToolStripComboBox1.Text, "am10.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' This string and the earlier one for "ringtonepartner.com" share only their start.
            ' Neither contains the other, so each needs its own rule.
            If InStr(ToolStripComboBox1.Text, "ringtonematcher.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "giantxxxtube.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "moviefind.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "http://www.mozilla.org/firefox/its-a-trap.html") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            ' Like the other numeric address, this is a substring test on the typed text.
            If InStr(ToolStripComboBox1.Text, "207.68.169.170") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "mycrazyvids.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "sharecash.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "dfporn.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "leplep.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "casinoluau.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' Hyphens are ordinary characters to InStr, so the hyphenated name must appear exactly
            ' as written. The same words joined without the hyphen are not matched.
            If InStr(ToolStripComboBox1.Text, "cig-sale.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "wildhardsex.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "momshere.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "seks-video.info") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "megaimg.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "pornovorot.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "sushiporntube.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "mexicoteen.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "hollywire.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "vufel.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "lemonparty.org") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            ' Short entries match inside longer names. Text beginning "goat.services" contains
            ' this seven-character string at position 1, so such an address is also blanked and
            ' warned about.
            If InStr(ToolStripComboBox1.Text, "goat.se") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "ru-partal.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "stupidcams.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "yatytbil.info") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            ' Any host that ends with these twelve characters also matches, because InStr does not
            ' require a dot or the start of the text before them.
            If InStr(ToolStripComboBox1.Text, "livecams.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "partypoker.it") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "momisnaked.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "bangyoulater.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            ' This short entry also fires for longer names ending in it, such as "1888.com", and
            ' for any text containing these seven characters.
            If InStr(ToolStripComboBox1.Text, "888.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "mobifiesta.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "vebidoo.de") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "dleasy.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "justhookup.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' A leading digit is ordinary text to InStr. Names that start with numbers get no
            ' special handling.
            If InStr(ToolStripComboBox1.Text, "3dtoontube.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "3file.info") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' This host is also tested in the earlier block, so a match is handled twice.
            If InStr(ToolStripComboBox1.Text, "webalta.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If


            If InStr(ToolStripComboBox1.Text, "zayca.info") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "killfilms.ru") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "letoon.net") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            ' Here ".com" is followed by ".br", and the whole string must match. The same name
            ' ending in plain ".com" is not caught by this rule.
            If InStr(ToolStripComboBox1.Text, "inbsb.com.br") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "dancedream-radio.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

            If InStr(ToolStripComboBox1.Text, "modernchemical.in") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            ' The full name is listed, including its first label, so other sites under the same
            ' parent domain are not affected by this rule.
            If InStr(ToolStripComboBox1.Text, "ssdlabrsalimited.wozaonline.co.za") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "ssdlaboratory.hpage.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "portsmandelivery.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            If InStr(ToolStripComboBox1.Text, "globalciticourier.com") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If
            ' This is the last filter rule, and its two-part ending ".co.uk" must appear in full.
            ' The toolbar and indicator code below reads the same text afterwards, so a blocked
            ' address that also contains one of the toolbar site names still selects that site's
            ' bar.
            If InStr(ToolStripComboBox1.Text, "sda-express.co.uk") Then
                DirectCast(TabControl1.SelectedTab.Controls(0), WebKitBrowser).Navigate("about:blank")
                DangerousSite()
            End If

        End If
        ' The site toolbar is chosen whether or not UseSmartBrowse is on. The ElseIf chain means
        ' the first matching site wins. An address containing both "facebook.com" and
        ' "youtube.com" gets the Facebook bar.
        If InStr(ToolStripComboBox1.Text, "facebook.com") Then
            ' MenuStrip1 and Panel6 always get the same background image, so the two surfaces look
            ' like one bar.
            MenuStrip1.BackgroundImage = My.Resources.facebookbar
            ' Both images are assigned on every change, even when the address stays on the same
            ' site. Typing within one site's path therefore reassigns the same bar each time.
            Panel6.BackgroundImage = My.Resources.facebookbar
            ' Each branch sets the visibility of every site item. Only the matching one stays
            ' shown, and nothing from the previous address stays visible.
            ToolStripSeparator1.Visible = True
            FacebookStrip.Visible = True
            TwitterStrip.Visible = False
            GAGToolStripMenuItem.Visible = False
            IMDbToolStripMenuItem.Visible = False
            YouTubeToolStripMenuItem.Visible = False
            WikipediaToolStripMenuItem.Visible = False
            ' The "no smart tags" item is shown only in the Else branch, when no known site
            ' matched.
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False

        ElseIf InStr(ToolStripComboBox1.Text, "twitter.com") Then
            ' Each name is tested only when all earlier names are absent. For example, a Wikipedia
            ' address whose text also contains "imdb.com" gets the IMDb bar, because "imdb.com" is
            ' checked before "wikipedia.org".
            MenuStrip1.BackgroundImage = My.Resources.twitterbar
            Panel6.BackgroundImage = My.Resources.twitterbar
            ToolStripSeparator1.Visible = True
            FacebookStrip.Visible = False
            GAGToolStripMenuItem.Visible = False
            YouTubeToolStripMenuItem.Visible = False
            TwitterStrip.Visible = True
            IMDbToolStripMenuItem.Visible = False
            WikipediaToolStripMenuItem.Visible = False
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        ElseIf InStr(ToolStripComboBox1.Text, "9gag.com") Then
            MenuStrip1.BackgroundImage = My.Resources.gagbar
            Panel6.BackgroundImage = My.Resources.gagbar
            ToolStripSeparator1.Visible = True
            FacebookStrip.Visible = False
            TwitterStrip.Visible = False
            YouTubeToolStripMenuItem.Visible = False
            IMDbToolStripMenuItem.Visible = False
            GAGToolStripMenuItem.Visible = True
            WikipediaToolStripMenuItem.Visible = False
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        ElseIf InStr(ToolStripComboBox1.Text, "imdb.com") Then
            MenuStrip1.BackgroundImage = My.Resources.imdbbar
            Panel6.BackgroundImage = My.Resources.imdbbar
            ToolStripSeparator1.Visible = True
            IMDbToolStripMenuItem.Visible = True
            YouTubeToolStripMenuItem.Visible = False
            FacebookStrip.Visible = False
            GAGToolStripMenuItem.Visible = False
            TwitterStrip.Visible = False
            WikipediaToolStripMenuItem.Visible = False
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        ElseIf InStr(ToolStripComboBox1.Text, "wikipedia.org") Then
            MenuStrip1.BackgroundImage = My.Resources.wikipediabar
            Panel6.BackgroundImage = My.Resources.wikipediabar
            ToolStripSeparator1.Visible = True
            YouTubeToolStripMenuItem.Visible = False
            IMDbToolStripMenuItem.Visible = False
            FacebookStrip.Visible = False
            GAGToolStripMenuItem.Visible = False
            TwitterStrip.Visible = False
            WikipediaToolStripMenuItem.Visible = True
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        ElseIf InStr(ToolStripComboBox1.Text, "youtube.com") Then
            MenuStrip1.BackgroundImage = My.Resources.youtubebar
            Panel6.BackgroundImage = My.Resources.youtubebar
            YouTubeToolStripMenuItem.Visible = True
            ToolStripSeparator1.Visible = True
            IMDbToolStripMenuItem.Visible = False
            FacebookStrip.Visible = False
            GAGToolStripMenuItem.Visible = False
            TwitterStrip.Visible = False
            WikipediaToolStripMenuItem.Visible = False
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        Else
            ' The default images are used for empty text and for any address with none of the six
            ' names. That includes addresses the filter above has just acted on.
            MenuStrip1.BackgroundImage = My.Resources.newelnevio
            Panel6.BackgroundImage = My.Resources.newelnevio
            FacebookStrip.Visible = False
            TwitterStrip.Visible = False
            YouTubeToolStripMenuItem.Visible = False
            GAGToolStripMenuItem.Visible = False
            IMDbToolStripMenuItem.Visible = False
            WikipediaToolStripMenuItem.Visible = False
            KeineSmartTagsVerfügbarToolStripMenuItem.Visible = True
        End If
        If ToolStripComboBox1.Text.StartsWith("https://") Then
            ' The text colour, SecureLock and Label16 together form the encryption indicator. Each
            ' branch sets all three, so they always agree with each other.
            ToolStripComboBox1.ForeColor = Color.Green
            SecureLock.Visible = True
            ' The status text is German to match the rest of the interface. The Else branch must
            ' keep its counterpart message so the label never keeps a stale state.
            Label16.Text = "Verschlüsselte Verbindung aufgebaut."
        Else
            ' Black is restored explicitly because the green set above would otherwise persist
            ' after the user leaves an https address.
            ToolStripComboBox1.ForeColor = Color.Black
            ' Hiding the lock here is needed for the same reason as the black colour: leaving an
            ' https address must clear every part of the secure state.
            SecureLock.Visible = False
            Label16.Text = "Keine verschlüsselte Verbindung aufgebaut."
        End If

    End Sub
End Class
