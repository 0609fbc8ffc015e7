' The caller's part: looks images up through My.Resources.Resources and prints what it finds.
Module Program
    Sub Main()
        ' Each property value is typed Bitmap, so the loop prints width by height for these three
        ' images in turn.
        For Each image As System.Drawing.Bitmap In {Resources._1, Resources.sizi_arayalim, Resources.R1}
            Console.WriteLine("Property: {0}x{1}", image.Width, image.Height)
        Next
        Dim logo = CType(Resources.ResourceManager.GetObject("logo"), System.Drawing.Bitmap)
        Console.WriteLine("ResourceManager ""logo"": {0}x{1}", logo.Width, logo.Height)
        ' A name with no entry gives Nothing rather than an exception, so If prints the word in
        ' its place.
        Dim missing = Resources.ResourceManager.GetObject("no-such-image")
        Console.WriteLine("ResourceManager ""no-such-image"": {0}", If(missing Is Nothing, "Nothing", missing))
        Resources.Culture = New Globalization.CultureInfo("tr-TR")
        Dim yt = Resources.yt
        Console.WriteLine("Culture {0}, yt: {1}x{2}", Resources.Culture.Name, yt.Width, yt.Height)
    End Sub
End Module
