' Stand-in: what the card stand-ins (pac80xxWNet) share: the check of a slot and a channel,
' and the codes their calls return (0 is success).
Friend Module CardSlot

    ' The slot is not 0-7, or the rack's <slot>.CARD names another card.
    Friend Const NoCard As Short = 1
    Friend Const InvalidChannel As Short = 2
    Friend Const OutOfRange As Short = 3

    ' A slot 0-7 holds the asked card unless <slot>.CARD names another one (0 or missing: this card).
    Friend Function Holds(ByVal slot As Integer, ByVal card As Integer) As Boolean
        If slot < 0 OrElse slot > 7 Then Return False
        Dim held As Double = Rack.Read(slot, "CARD")
        Return held = 0 OrElse held = card
    End Function

    Friend Function Check(ByVal slot As Integer, ByVal card As Integer, ByVal channel As Integer, ByVal channels As Integer) As Short
        If Not Holds(slot, card) Then Return NoCard
        If channel < 0 OrElse channel >= channels Then Return InvalidChannel
        Return 0
    End Function
End Module
