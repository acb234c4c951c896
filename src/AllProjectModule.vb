' Holds program-wide state: the default group and icon name lists, form Collections and one shared
' DataSet1. It also has an owner-draw routine for combo boxes, which turns each item's text into a
' resource key and draws the matching icon or the None resource, with the text beside it.
Imports WindowsApplication1.DataSet1

Module AllProjectModule
    Public DefaultNameGroup As String() = New String() {"Sightseeing", "Food", "Accomodations", _
        "Sport and Recreation", "Travel and Transportation", "Entertainment", "Shopping", "Community", _
        "Place of Interest", "Visual Reporting Point"}

    Public DefaultIconGroup As String() = New String() {"Parking", "Museum", "Art Gallery", "Hotel", _
        "Restaurant", "Snack Bar", "Cafe Bistro", "Icecream", "Train Station", "Airport", "Car Rental", _
        "Golf Course", "Theater Opera", "Cinema", "Biergarten", "Bar Pub Lounge", "Casino", "Club Disco", _
        "Cultural Center", "Antiques", "Book Store", "Delicatessen", "Misc. Shop", "Market", "Fashion Shop", _
        "Jewelry Store", "Shoe Store", "Chain Store", "Mall", "Exhibition Convention Center", "Gas Station", "Campground"}

    Public ProjForms As New Collection
    Public CategoryInfoForm As New Collection
    Public DS As New DataSet1
    Sub ComboBoxDrawItem(ByVal sender As ComboBox, ByVal e As DrawItemEventArgs, _
        Optional ByVal iconFolderPath As String = "")
        ' Spaces and dots are stripped so the item text matches a resource name, e.g. "Misc. Shop"
        ' becomes "MiscShop". An index of -1 (no item, e.g. an empty selection) draws nothing.
        If e.Index < 0 Then Exit Sub
        Dim st As String = Replace(sender.Items(e.Index), " ", "")
        st = Replace(st, ".", "")


        Dim Image As Image = Nothing

        ' Without a folder path, the icon comes from the embedded resources by the stripped name;
        ' an unknown name gives Nothing and falls back to None.
        If iconFolderPath = "" Then
            Image = My.Resources.ResourceManager.GetObject(st)
            If Image Is Nothing Then
                Image = My.Resources.None
            End If
        ElseIf iconFolderPath <> "" Then
            ' Image is still Nothing at this point, so any non-empty folder path draws the None
            ' icon.
            If Image Is Nothing Then
                Image = My.Resources.None
            End If
        End If


        ' The icon is drawn at its own size at the item's top-left corner, and the text starts 16
        ' pixels to its right.
        e.Graphics.DrawImage(Image, e.Bounds.X, e.Bounds.Y)
        e.Graphics.DrawString(sender.Items(e.Index), _
            sender.Font, Brushes.White, e.Bounds.X + 16, e.Bounds.Y)
        ' State is a flag set, so masking it with Selected is non-zero only for a selected item.
        ' That item is redrawn in crimson over the white pass; any other item is redrawn in black.
        If (e.State And DrawItemState.Selected) Then
            e.Graphics.DrawString(sender.Items(e.Index), _
                sender.Font, Brushes.Crimson, e.Bounds.X + 16, e.Bounds.Y)
        Else
            e.Graphics.DrawString(sender.Items(e.Index), _
               sender.Font, Brushes.Black, e.Bounds.X + 16, e.Bounds.Y)
        End If
    End Sub
End Module
