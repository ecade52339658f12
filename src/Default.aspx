<%@ Page Language="VB" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="_default" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
    <head runat="server">
        <link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
        <link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
        <Link href="~/App_Themes/Menu.MetroTouch.css" rel="stylesheet" type="text/css" />
        <script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
        <Link href="~/App_Themes/homepage-8000.css" rel="stylesheet" type="text/css" />
        <script type="text/javascript" src="/App_JScript/cs_library-8000.min.js"></script>
        <script type="text/javascript" src="/App_JScript/clipboard.min.js"></script> 
	    <link rel="stylesheet" href="~/App_Themes/SlideInPanel/style.css" /> <!-- Resource style -->
	    <script src="/App_JScript/SlideInPanel/modernizr.js"></script> <!-- Modernizr -->
        <title></title>
        <asp:Literal ID="litHead" runat="server"></asp:Literal>
        <telerik:RadCodeBlock ID="TrackCodeUsage1" runat="server"></telerik:RadCodeBlock>
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        </telerik:RadCodeBlock>
    </head>
    <body>
