''' <summary>
''' Loads ten bitmaps from the project's resources into a dictionary keyed by resource name, then
''' prints each one's width and height.
''' </summary>
Module Program
    Sub Main()
        ' A repeated key would make this initializer throw ArgumentException before anything
        ' prints.
        Dim images As New Dictionary(Of String, Bitmap) From {
            {"_1346840451_mail_5_128x128x32", Global.My.Resources._1346840451_mail_5_128x128x32},
            {"_1346840451_mail_5_128x128x321", Global.My.Resources._1346840451_mail_5_128x128x321},
            {"attach", Global.My.Resources.attach},
            {"co", Global.My.Resources.co},
            {"de", Global.My.Resources.de},
            {"generic_text", Global.My.Resources.generic_text},
            {"ICON", Global.My.Resources.ICON},
            {"logout", Global.My.Resources.logout},
            {"new_post", Global.My.Resources.new_post},
            {"recycle_sign", Global.My.Resources.recycle_sign}}
        For Each entry In images
            Console.WriteLine($"{entry.Key}: {entry.Value.Width} x {entry.Value.Height}")
        Next
    End Sub
End Module
