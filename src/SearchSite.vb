''' <summary>
''' Adds no code; its text boxes hold values other windows share, such as the chosen engine's name.
''' </summary>
Public Class SearchSite

End Class
