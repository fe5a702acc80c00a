Imports DocsServer_API
Imports DocsServer_API.API.Common


Imports System.Web.UI
Imports System.Web


Public Class _Default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Although named Page_Load, this handler is wired to PreLoad, so it runs before Load; on a GET
    ''' whose query string matches, it replaces the page output with a PDF.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PreLoad

        ' The whole decoded query string is split on "/", and only its last segment is used as
        ' "name=value" pairs joined by "&"; for example "?a/b/Name=X&Id=5" gives the pairs Name=X
        ' and Id=5.
        Dim strFields = HttpUtility.UrlDecode(Me.ClientQueryString.TrimStart("?"))
        Dim fields = strFields.Split("/")
        If fields.Length < 1 Then Exit Sub
        If IsPostBack Then Exit Sub
        If String.IsNullOrEmpty(fields(0)) Then Exit Sub
        Dim lastPart = fields.Last.Split("&")

        ' Each entry of vals lines up with a cabinet field by its FieldIndex, so FieldIndex must
        ' lie between 0 and Fields.Length - 1.
        Dim cabinet = API.service_Cabinet_Get(2)
        Dim vals(cabinet.Fields.Length - 1) As String
        Dim sName = ""
        For Each Part In lastPart
            Dim pair = Part.Split("=")


            ' The underscore is added before every pair after the first match, even if that pair
            ' matches no field, so "Name=X&foo=1" yields the name "X_".
            If Not String.IsNullOrEmpty(sName) Then


                sName += "_"

            End If

            ' Field descriptions are matched to keys without regard to case. A pair with no "="
            ' matches nothing, and a key that matches several fields writes its value into each of
            ' them.
            For Each fld In cabinet.Fields.Where(Function(x) pair.Length > 1 AndAlso x.Description.ToLower() = pair(0).ToLower)
                vals(fld.FieldIndex) = pair(1)
                sName += pair(1)
            Next


        Next
        ' Fields that no pair named stay Nothing in vals.
        Dim fileBase64 = API.service_IndexAsPdf_Get(cabinet.Id, vals, False)


        ' When the service returns Nothing, the page falls through and renders normally.
        If fileBase64 IsNot Nothing Then Me.ContentType = "application/pdf"

        If Not fileBase64 Is Nothing Then
            Dim fileinbytes As Byte() = Convert.FromBase64String(fileBase64)

            Response.ClearContent()
            Response.Clear()
            Response.ContentType = Me.ContentType

            ' The file name is the matched values joined by underscores and is not quoted.
            Response.AddHeader("Content-Disposition", "inline; filename=" + sName)
            Response.AddHeader("Content-Length", fileinbytes.Length.ToString())
            Response.BinaryWrite(fileinbytes)

            ' Response.End stops the rest of the page lifecycle, so no page markup follows the PDF
            ' bytes.
            Response.End()
        End If

    End Sub
End Class
