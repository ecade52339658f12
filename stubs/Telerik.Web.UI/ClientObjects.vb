' Stand-in for the client side of Telerik's RadTabStrip, RadSearchBox and RadMenu: small client objects
' registered with ASP.NET AJAX's Sys.Application, so that $find(id) returns them, with the members the
' page's script uses and the events the page names.
Friend Module ClientObjects

    ''' <summary>
    ''' The search box here raises OnClientSearch only on Enter and renders no search button,
    ''' whereas Telerik's RadSearchBox also searches from its button; a menu group opens at once on
    ''' mouseenter, with none of the delays or animation Telerik's RadMenu applies.
    ''' </summary>
    Private Const Types As String = "
Type.registerNamespace('Telerik.Web.UI');

// Clicking a tab selects it and calls the OnClientTabSelected handler.
Telerik.Web.UI.RadTabStrip = function (element) {
    Telerik.Web.UI.RadTabStrip.initializeBase(this, [element]);
};
Telerik.Web.UI.RadTabStrip.prototype = {
    initialize: function () {
        Telerik.Web.UI.RadTabStrip.callBaseMethod(this, 'initialize');
        $addHandler(this.get_element(), 'click', Function.createDelegate(this, function (e) {
            var tab = e.target.closest('li');
            this.get_element().querySelector('li.selected').className = '';
            tab.className = 'selected';
            window[this.onClientTabSelected](this, { get_tab: function () { return Telerik.Web.UI.RadTabStrip.tab(tab); } });
        }));
    },
    get_selectedTab: function () { return Telerik.Web.UI.RadTabStrip.tab(this.get_element().querySelector('li.selected')); }
};
Telerik.Web.UI.RadTabStrip.tab = function (item) {
    return { get_text: function () { return item.textContent; } };
};
Telerik.Web.UI.RadTabStrip.registerClass('Telerik.Web.UI.RadTabStrip', Sys.UI.Control);

// Enter in the search box calls its OnClientSearch handler.
Telerik.Web.UI.RadSearchBox = function (element) {
    Telerik.Web.UI.RadSearchBox.initializeBase(this, [element]);
};
Telerik.Web.UI.RadSearchBox.prototype = {
    initialize: function () {
        Telerik.Web.UI.RadSearchBox.callBaseMethod(this, 'initialize');
        $addHandler(this.get_element(), 'keydown', Function.createDelegate(this, function (e) {
            if (e.keyCode == 13) {
                e.preventDefault();
                window[this.onClientSearch](this, {});
            }
        }));
    },
    get_text: function () { return this.get_element().value; },
    set_text: function (value) { this.get_element().value = value; }
};
Telerik.Web.UI.RadSearchBox.registerClass('Telerik.Web.UI.RadSearchBox', Sys.UI.Control);

// An item's group shows while the pointer is over the item.
Telerik.Web.UI.RadMenu = function (element) {
    Telerik.Web.UI.RadMenu.initializeBase(this, [element]);
};
Telerik.Web.UI.RadMenu.prototype = {
    initialize: function () {
        Telerik.Web.UI.RadMenu.callBaseMethod(this, 'initialize');
        this._groups().forEach(function (group) {
            $addHandler(group.parentNode, 'mouseenter', function () { group.style.display = ''; });
            $addHandler(group.parentNode, 'mouseleave', function () { group.style.display = 'none'; });
        });
    },
    _groups: function () { return Array.prototype.slice.call(this.get_element().querySelectorAll('li > ul')); },
    close: function () { this._groups().forEach(function (group) { group.style.display = 'none'; }); }
};
Telerik.Web.UI.RadMenu.registerClass('Telerik.Web.UI.RadMenu', Sys.UI.Control);
"

    ''' <summary>
    ''' Registers the client types once and the control's client object, created with the given
    ''' properties when Sys.Application initialises.
    ''' </summary>
    Friend Sub Register(control As WebControl, properties As String)
        ScriptManager.RegisterStartupScript(control.Page, GetType(ClientObjects), "Types", Types, True)
        ScriptManager.RegisterStartupScript(control, control.GetType(), control.ClientID, String.Format("Sys.Application.add_init(function () {{ $create({0}, {1}, null, null, $get('{2}')); }});", control.GetType().FullName, properties, control.ClientID), True)
    End Sub

    ''' <summary>A property for Register: the name of a handler in the page's script.</summary>
    Friend Function Handler(name As String, value As String) As String
        Return "{" & name & ": " & System.Web.HttpUtility.JavaScriptStringEncode(value, True) & "}"
    End Function
End Module
