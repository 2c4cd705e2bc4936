' Stand-in for System.Web.Optimization's bundle table: keeps the bundles the site registers at start-up, each a
' virtual path and the ordered list of files (or wildcard patterns) it includes.
Namespace System.Web.Optimization

    Public NotInheritable Class BundleTable
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Bundles As New BundleCollection()
    End Class

    Public Class BundleCollection
        Private ReadOnly _bundles As New List(Of Bundle)

        ' A bundle with the same path replaces the earlier one.
        Public Sub Add(bundle As Bundle)
            SyncLock _bundles
                _bundles.RemoveAll(Function(b) String.Equals(b.Path, bundle.Path, StringComparison.OrdinalIgnoreCase))
                _bundles.Add(bundle)
            End SyncLock
        End Sub

        Public Function GetBundleFor(bundleVirtualPath As String) As Bundle
            SyncLock _bundles
                Return _bundles.Find(Function(b) String.Equals(b.Path, bundleVirtualPath, StringComparison.OrdinalIgnoreCase))
            End SyncLock
        End Function
    End Class

    Public Class Bundle
        Private ReadOnly _files As New List(Of String)

        Public Sub New(virtualPath As String)
            Path = virtualPath
        End Sub

        Public ReadOnly Property Path As String

        ' The included app-relative paths ("~/..."), in the order given; a name may hold "*".
        Public ReadOnly Property Files As IList(Of String)
            Get
                Return _files.AsReadOnly()
            End Get
        End Property

        Public Function Include(ParamArray virtualPaths As String()) As Bundle
            _files.AddRange(virtualPaths)
            Return Me
        End Function
    End Class

    Public Class ScriptBundle
        Inherits Bundle

        Public Sub New(virtualPath As String)
            MyBase.New(virtualPath)
        End Sub
    End Class

End Namespace
