''' <summary>
''' Friend-scoped, so only this assembly sees it; it declares no members.
''' </summary>
Friend Class ZipArchive

End Class
