' Stand-in for the maker's HS.Utilities.Graphics: the game creates one and calls none of its members.
Public Class Graphics
End Class
