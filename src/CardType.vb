''' <summary>
''' Card types the forms compare with by name.
''' </summary>
Public Enum CardType As Byte
    ''' <summary>
    ''' The master card (type 6): never rewritten by the card forms.
    ''' </summary>
    cateringCard = 6
End Enum
