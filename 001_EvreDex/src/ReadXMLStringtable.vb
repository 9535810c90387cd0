' Texte (SQL, Dateinamen, Meldungen) aus der Stringtabelle Stringtable.xml (eingebettete Ressource)
Public Class ReadXMLStringtable

    Private Shared pTexte As Dictionary(Of String, String)

    Public Shared Function Messagetext(ByVal key As String) As String
        If pTexte Is Nothing Then
            Using s As IO.Stream = GetType(ReadXMLStringtable).Assembly.GetManifestResourceStream("EvreDex.Stringtable.xml")
                ' Keys come from each Text element's Key attribute and whitespace inside texts is
                ' kept; a duplicate key, or a Text element without a Key, makes this load throw.
                pTexte = XDocument.Load(s, LoadOptions.PreserveWhitespace).Root.Elements("Text").ToDictionary(Function(x) x.Attribute("Key").Value, Function(x) x.Value)
            End Using
        End If
        ' An unknown key throws KeyNotFoundException.
        Return pTexte(key)
    End Function

End Class
