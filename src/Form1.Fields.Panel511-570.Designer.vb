Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents turns each field into a property. Assigning a new Panel moves every
    ''' Handles-clause handler from the old control to the new one, and assigning Nothing detaches
    ''' them all. Friend lets any code in this assembly make that reassignment, so replacing a panel
    ''' through its field keeps its event wiring, but swapping controls any other way does not.
    ''' </summary>
    Friend WithEvents Panel552 As System.Windows.Forms.Panel
    Friend WithEvents Panel553 As System.Windows.Forms.Panel
    Friend WithEvents Panel554 As System.Windows.Forms.Panel
    Friend WithEvents Panel555 As System.Windows.Forms.Panel
    Friend WithEvents Panel556 As System.Windows.Forms.Panel
    Friend WithEvents Panel557 As System.Windows.Forms.Panel
    Friend WithEvents Panel558 As System.Windows.Forms.Panel
    Friend WithEvents Panel559 As System.Windows.Forms.Panel
    Friend WithEvents Panel560 As System.Windows.Forms.Panel
    Friend WithEvents Panel561 As System.Windows.Forms.Panel
    Friend WithEvents Panel562 As System.Windows.Forms.Panel
    Friend WithEvents Panel563 As System.Windows.Forms.Panel
    Friend WithEvents Panel564 As System.Windows.Forms.Panel
    Friend WithEvents Panel565 As System.Windows.Forms.Panel
    Friend WithEvents Panel566 As System.Windows.Forms.Panel
    Friend WithEvents Panel567 As System.Windows.Forms.Panel
    Friend WithEvents Panel568 As System.Windows.Forms.Panel
    Friend WithEvents Panel569 As System.Windows.Forms.Panel
    Friend WithEvents Panel570 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Field order has no effect at run time, so the jump back from Panel570 to Panel511 changes
    ''' nothing about how these panels behave.
    ''' </summary>
    Friend WithEvents Panel511 As System.Windows.Forms.Panel
    Friend WithEvents Panel512 As System.Windows.Forms.Panel
    Friend WithEvents Panel513 As System.Windows.Forms.Panel
    Friend WithEvents Panel514 As System.Windows.Forms.Panel
    Friend WithEvents Panel515 As System.Windows.Forms.Panel
    Friend WithEvents Panel516 As System.Windows.Forms.Panel
    Friend WithEvents Panel517 As System.Windows.Forms.Panel
    Friend WithEvents Panel518 As System.Windows.Forms.Panel
    Friend WithEvents Panel519 As System.Windows.Forms.Panel
    Friend WithEvents Panel520 As System.Windows.Forms.Panel
    Friend WithEvents Panel521 As System.Windows.Forms.Panel
    Friend WithEvents Panel522 As System.Windows.Forms.Panel
    Friend WithEvents Panel523 As System.Windows.Forms.Panel
    Friend WithEvents Panel524 As System.Windows.Forms.Panel
    Friend WithEvents Panel525 As System.Windows.Forms.Panel
    Friend WithEvents Panel526 As System.Windows.Forms.Panel
    Friend WithEvents Panel527 As System.Windows.Forms.Panel
    Friend WithEvents Panel528 As System.Windows.Forms.Panel
    Friend WithEvents Panel529 As System.Windows.Forms.Panel
    Friend WithEvents Panel530 As System.Windows.Forms.Panel
    Friend WithEvents Panel531 As System.Windows.Forms.Panel
    Friend WithEvents Panel532 As System.Windows.Forms.Panel
    Friend WithEvents Panel533 As System.Windows.Forms.Panel
    Friend WithEvents Panel534 As System.Windows.Forms.Panel
    Friend WithEvents Panel535 As System.Windows.Forms.Panel
    Friend WithEvents Panel536 As System.Windows.Forms.Panel
    Friend WithEvents Panel537 As System.Windows.Forms.Panel
    Friend WithEvents Panel538 As System.Windows.Forms.Panel
    Friend WithEvents Panel539 As System.Windows.Forms.Panel
End Class
