Namespace ASP
Partial Public Class default_aspx
    Inherits _default

#Region "RenderControl"


    ''' <summary>
    ''' Writes one client script block by alternating fixed text from WriteUTF8ResourceString with
    ''' values from Session, the query string and control ClientIDs. Each call's offset plus length
    ''' equals the next call's offset. For example, 0+3022=3022 and 3022+508=3530, so the chunks
    ''' read as one continuous run. Changing any length shifts every later offset.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
Me.WriteUTF8ResourceString(__w, 0, 3022, true)
' An absent Session key returns Nothing, which Write outputs as empty text. The script then holds
' '', parseInt('') gives NaN, and the build comparison below is false.
__w.Write(Session("BuildNo"))
__w.Write("';
                        var ProposedBuildNo = '")
__w.Write(Session("ProposedBuildNo"))
__w.Write("';
                        if (parseInt(BuildNo) > parseInt(ProposedBuildNo)) {
                            var PassiveNode = '")
__w.Write(Session("PassiveNode"))
__w.Write("';
                            var tabStrip = $find(""")
' ClientID is the id the strip renders with, so the script's $find locates the RadTabStrip1
' control by the id it has in the page.
__w.Write(RadTabStrip1.ClientID)
Me.WriteUTF8ResourceString(__w, 3022, 508, true)
__w.Write(Session("MenuPinned"))
Me.WriteUTF8ResourceString(__w, 3530, 385, true)
__w.Write(Session("PolicyAlertOption"))
__w.Write("';
                        var UAPAccepted = '")
__w.Write(Session("UAPAccepted"))
__w.Write("';
                        var UAPReadForActiveSession = '")
__w.Write(Session("PolicyReadForActiveSession"))
__w.Write("';
                        var intHandshakeRequestID = '")
' JavaScriptStringEncode escapes quotes and backslashes before the value is placed inside the
' single-quoted script string. A missing parameter becomes empty text.
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
Me.WriteUTF8ResourceString(__w, 3915, 1387, true)
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
__w.Write("';
                        var viewPasswordListLink = '")
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPasswordList")))
__w.Write("';
                        var viewFolderLink = '")
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewFolder")))
Me.WriteUTF8ResourceString(__w, 5302, 361, true)
' The full query string is written as one encoded string, not split into parameters.
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
Me.WriteUTF8ResourceString(__w, 5663, 6079, true)
__w.Write(Session("AutoClearClipboard"))
Me.WriteUTF8ResourceString(__w, 11742, 1642, true)
__w.Write(Searchbox.ClientID)
Me.WriteUTF8ResourceString(__w, 13384, 3942, true)
__w.Write(RadTabStrip1.ClientID)
Me.WriteUTF8ResourceString(__w, 17326, 20005, true)
' The text from here through RadMenu8 forms a switch that picks the menu object for each top-level
' name. Its $find calls take the RadMenu2, RadMenu3, RadMenu5, RadMenu6 and RadMenu8 ClientIDs in
' that order.
__w.Write(RadMenu2.ClientID)
__w.Write(""");
                            break;

                        case 'Tools':
                            menu = $find(""")
__w.Write(RadMenu3.ClientID)
__w.Write(""");
                            break;

                        case 'Reports':
                            menu = $find(""")
__w.Write(RadMenu5.ClientID)
__w.Write(""");
                            break;

                        case 'Preferences':
                            menu = $find(""")
__w.Write(RadMenu6.ClientID)
__w.Write(""");
                            break;

                        case 'Help':
                            menu = $find(""")
__w.Write(RadMenu8.ClientID)
Me.WriteUTF8ResourceString(__w, 37331, 3201, true)
' The same five ClientIDs repeat in the same order in four further groups, each separated by
' resource chunks. Adding or removing a menu means editing every group and the offsets after it.
__w.Write(RadMenu2.ClientID)
Me.WriteUTF8ResourceString(__w, 40532, 548, true)
__w.Write(RadMenu3.ClientID)
Me.WriteUTF8ResourceString(__w, 41080, 536, true)
__w.Write(RadMenu5.ClientID)
Me.WriteUTF8ResourceString(__w, 41616, 540, true)
__w.Write(RadMenu6.ClientID)
Me.WriteUTF8ResourceString(__w, 42156, 547, true)
__w.Write(RadMenu8.ClientID)
Me.WriteUTF8ResourceString(__w, 42703, 1043, true)
__w.Write(RadMenu2.ClientID)
Me.WriteUTF8ResourceString(__w, 43746, 451, true)
__w.Write(RadMenu3.ClientID)
Me.WriteUTF8ResourceString(__w, 44197, 443, true)
__w.Write(RadMenu5.ClientID)
Me.WriteUTF8ResourceString(__w, 44640, 445, true)
__w.Write(RadMenu6.ClientID)
Me.WriteUTF8ResourceString(__w, 45085, 448, true)
__w.Write(RadMenu8.ClientID)
Me.WriteUTF8ResourceString(__w, 45533, 1057, true)
__w.Write(RadMenu2.ClientID)
Me.WriteUTF8ResourceString(__w, 46590, 515, true)
__w.Write(RadMenu3.ClientID)
Me.WriteUTF8ResourceString(__w, 47105, 503, true)
__w.Write(RadMenu5.ClientID)
Me.WriteUTF8ResourceString(__w, 47608, 507, true)
__w.Write(RadMenu6.ClientID)
Me.WriteUTF8ResourceString(__w, 48115, 515, true)
__w.Write(RadMenu8.ClientID)
Me.WriteUTF8ResourceString(__w, 48630, 556, true)
__w.Write(RadMenu2.ClientID)
Me.WriteUTF8ResourceString(__w, 49186, 460, true)
__w.Write(RadMenu3.ClientID)
Me.WriteUTF8ResourceString(__w, 49646, 454, true)
__w.Write(RadMenu5.ClientID)
Me.WriteUTF8ResourceString(__w, 50100, 454, true)
__w.Write(RadMenu6.ClientID)
Me.WriteUTF8ResourceString(__w, 50554, 505, true)
__w.Write(RadMenu8.ClientID)
Me.WriteUTF8ResourceString(__w, 51059, 1694, true)
' Searchbox.ClientID is written several times from here on. Each copy lets a separate script
' function $find the search box and read its text.
__w.Write(Searchbox.ClientID)
__w.Write(""");
                    var SearchboxValue = mySearchBox.get_text();
                    return SearchboxValue;
                }

                function clearSearchPhrase() {
                    var mySearchBox = $find(""")
__w.Write(Searchbox.ClientID)
Me.WriteUTF8ResourceString(__w, 52753, 706, true)
__w.Write(Searchbox.ClientID)
__w.Write(""");
                    var SearchboxValue = mySearchBox.get_text();
                    var tabStrip = $find(""")
__w.Write(RadTabStrip1.ClientID)
__w.Write(""");
                    var selectedTab = tabStrip.get_selectedTab().get_text();
                    var searchSuffix = 'False';
                    var HostsTabPermissions = '")
' HostsTabPermissions is placed into the search script as a quoted string, with no parsing on the
' server side.
__w.Write(Session("HostsTabPermissions"))
Me.WriteUTF8ResourceString(__w, 53459, 6208, true)
__w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
__w.Write("';
                            var outstandingHandshakeRequests = '")
' QueryHandshakeRequests runs on the server while the page renders. Its result is written into the
' script as literal text.
__w.Write(QueryHandshakeRequests())
Me.WriteUTF8ResourceString(__w, 59667, 1183, true)
__w.Write(RadTabStrip1.ClientID)
Me.WriteUTF8ResourceString(__w, 60850, 592, true)
' InvoiceURL from Session is written between the surrounding quote characters.
__w.Write(Session("InvoiceURL"))
Me.WriteUTF8ResourceString(__w, 61442, 940, true)
' The build-number check is emitted again here, reading the same BuildNo, ProposedBuildNo and
' PassiveNode Session values as the opening check.
__w.Write(Session("BuildNo"))
__w.Write("';
                            var ProposedBuildNo = '")
__w.Write(Session("ProposedBuildNo"))
__w.Write("';
                            //Check if the BuildNo in the database is greater than what this code build is currently
                            if (parseInt(BuildNo) > parseInt(ProposedBuildNo)) {
                                var PassiveNode = '")
__w.Write(Session("PassiveNode"))
__w.Write("';
                                var tabStrip = $find(""")
__w.Write(RadTabStrip1.ClientID)
Me.WriteUTF8ResourceString(__w, 62382, 476, true)
' PassiveNode and the tab strip lookup are written a second time for another branch of the same
' check.
__w.Write(Session("PassiveNode"))
__w.Write("';
                                var tabStrip = $find(""")
__w.Write(RadTabStrip1.ClientID)
Me.WriteUTF8ResourceString(__w, 62858, 1517, true)
__w.Write(RadTabStrip1.ClientID)
' This last chunk closes the script that the earlier chunks opened.
Me.WriteUTF8ResourceString(__w, 64375, 624, true)
End Sub

#End Region

End Class
End Namespace
