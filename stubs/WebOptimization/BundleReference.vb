' Stand-in for the Web Forms BundleReference control: renders the files of the bundle named by Path, one
' <script src> per script (a <link> per .css file), expanding "*" patterns to the files that exist and
' leaving out files that are missing.
Imports System.Web.Optimization

Namespace Microsoft.AspNet.Web.Optimization.WebForms

    Public Class BundleReference
        Inherits Control

        Public Property Path As String

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim bundle As Bundle = BundleTable.Bundles.GetBundleFor(Path)
            If bundle Is Nothing Then Return
            For Each file As String In bundle.Files
                For Each virtualPath As String In ExistingFiles(file)
                    Dim url As String = HttpUtility.HtmlAttributeEncode(VirtualPathUtility.ToAbsolute(virtualPath))
                    If virtualPath.EndsWith(".css", StringComparison.OrdinalIgnoreCase) Then
                        writer.WriteLine("<link href=""" & url & """ rel=""stylesheet"" />")
                    Else
                        writer.WriteLine("<script src=""" & url & """></script>")
                    End If
                Next
            Next
        End Sub

        ' The app-relative paths of the site's files that the included name stands for, in name order.
        Private Function ExistingFiles(virtualPath As String) As List(Of String)
            Dim found As New List(Of String)
            Dim slash As Integer = virtualPath.LastIndexOf("/"c)
            Dim folder As String = virtualPath.Substring(0, slash + 1)
            Dim name As String = virtualPath.Substring(slash + 1)
            Dim dir As String = Context.Server.MapPath(folder)
            If Not Directory.Exists(dir) Then Return found
            Dim names As New List(Of String)
            For Each f As String In Directory.GetFiles(dir, name)
                names.Add(IO.Path.GetFileName(f))
            Next
            names.Sort(StringComparer.OrdinalIgnoreCase)
            For Each n As String In names
                found.Add(folder & n)
            Next
            Return found
        End Function
    End Class

End Namespace
