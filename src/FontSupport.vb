Imports System.Drawing.Text
Imports System.Runtime.InteropServices

''' <summary>
''' The font embedded in the EXE (LiberationSansNarrow-Bold.ttf, a free narrow bold font with the
''' metrics of the designer's "Arial Narrow"), loaded into a PrivateFontCollection.
''' </summary>
Public NotInheritable Class FontSupport
    Public Shared ReadOnly EmbeddedFonts As New FontSupport

    Private ReadOnly Collection As New PrivateFontCollection
    Public ReadOnly Families As FontFamily()

    Private Sub New()
        Dim Data() As Byte
        Using Stream As IO.Stream = GetType(FontSupport).Assembly.GetManifestResourceStream("LiberationSansNarrow-Bold.ttf")
            ReDim Data(CInt(Stream.Length) - 1)
            Stream.Read(Data, 0, Data.Length)
        End Using

        ' The collection reads the font from this memory for as long as it lives, so it stays pinned.
        Collection.AddMemoryFont(GCHandle.Alloc(Data, GCHandleType.Pinned).AddrOfPinnedObject(), Data.Length)
        Families = Collection.Families

        ' Mono's libgdiplus gives a private collection's families no metrics, so there each family
        ' is taken again by its name (fonts-liberation installs it).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Families = Array.ConvertAll(Families, Function(Family) New FontFamily(Family.Name))
        End If
    End Sub
End Class
