''' <summary>
''' Builds the base database, asks for a book if none exist, then opens the main window.
''' </summary>
Module Module1
    Sub main()
        Class_center.createBaseDB()
        If Not Class_center.AnyBooksExist() Then
            Form_CreateBook.ShowDialog()
        End If
        MDIParent1.ShowDialog()
    End Sub

End Module
