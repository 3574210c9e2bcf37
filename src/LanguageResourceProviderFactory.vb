''' <summary>
''' The site's resource provider: pages and controls get their texts from the language strings
''' through LanguageStringLoader, local resources by the page's virtual path, global ones by
''' class name. Registered in Web.config (globalization/resourceProviderFactoryType).
''' </summary>
Public Class LanguageResourceProviderFactory
    Inherits System.Web.Compilation.ResourceProviderFactory

    ''' <summary>
    ''' Global resources carry no path, only the class key.
    ''' </summary>
    Public Overrides Function CreateGlobalResourceProvider(ByVal classKey As String) As System.Web.Compilation.IResourceProvider
        Return New LanguageResourceProvider(Nothing, classKey)
    End Function

    Public Overrides Function CreateLocalResourceProvider(ByVal virtualPath As String) As System.Web.Compilation.IResourceProvider
        ' Local resources are keyed by the app-relative path, e.g. /shop/Default.aspx in an
        ' application rooted at /shop becomes ~/Default.aspx.
        Return New LanguageResourceProvider(System.Web.VirtualPathUtility.ToAppRelative(virtualPath), Nothing)
    End Function

    ''' <summary>
    ''' Holds only its key; every lookup asks LanguageStringLoader again for the culture's
    ''' dictionary, as this class keeps no copy.
    ''' </summary>
    Private Class LanguageResourceProvider
        Implements System.Web.Compilation.IResourceProvider

        Private ReadOnly _virtualPath As String
        Private ReadOnly _className As String

        Public Sub New(ByVal virtualPath As String, ByVal className As String)
            _virtualPath = virtualPath
            _className = className
        End Sub

        Private Function Strings(ByVal culture As System.Globalization.CultureInfo) As IDictionary
            ' Nothing, as ResourceReader passes, stands for the thread's current UI culture, whose
            ' Name (e.g. fr-FR) selects the strings.
            If culture Is Nothing Then culture = System.Globalization.CultureInfo.CurrentUICulture
            Return LanguageStringLoader.LoadLanguageStrings(_virtualPath, _className, culture.Name, False, Nothing)
        End Function

        Public Function GetObject(ByVal resourceKey As String, ByVal culture As System.Globalization.CultureInfo) As Object Implements System.Web.Compilation.IResourceProvider.GetObject
            ' The value is whatever the dictionary for that culture holds under the key.
            Return Strings(culture)(resourceKey)
        End Function

        Public ReadOnly Property ResourceReader As System.Resources.IResourceReader Implements System.Web.Compilation.IResourceProvider.ResourceReader
            Get
                Return New StringsReader(Strings(Nothing))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Presents a loaded dictionary as a resource reader by handing out the dictionary's own
    ''' enumerator for both interfaces.
    ''' </summary>
    Private Class StringsReader
        Implements System.Resources.IResourceReader

        Private ReadOnly _strings As IDictionary

        Public Sub New(ByVal strings As IDictionary)
            _strings = strings
        End Sub

        Public Function GetEnumerator() As IDictionaryEnumerator Implements System.Resources.IResourceReader.GetEnumerator
            Return _strings.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _strings.GetEnumerator()
        End Function

        ''' <summary>
        ''' Close and Dispose have nothing to release, since the reader holds only a reference to
        ''' the dictionary it was given.
        ''' </summary>
        Public Sub Close() Implements System.Resources.IResourceReader.Close
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Class
