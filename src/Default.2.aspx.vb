#Region "Namespace Imports"

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.Mail
Imports System.DirectoryServices
Imports System.DirectoryServices.Protocols
Imports System.Security.Cryptography
Imports System.Math
Imports System.Web.UI.Page
Imports System.Web.Script.Serialization
Imports System.DirectoryServices.AccountManagement

#End Region

Partial Class _default

End Class
