Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any Sub that names this field in a Handles clause receive its events, such
    ''' as the click that paints a cell and the pointer moving over it. Assigning another Panel to
    ''' the field moves those handlers to the new Panel, and setting it to Nothing detaches them.
    ''' Renaming or removing a field breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Panel540 As System.Windows.Forms.Panel
    Friend WithEvents Panel481 As System.Windows.Forms.Panel
    Friend WithEvents Panel482 As System.Windows.Forms.Panel
    Friend WithEvents Panel483 As System.Windows.Forms.Panel
    Friend WithEvents Panel484 As System.Windows.Forms.Panel
    Friend WithEvents Panel485 As System.Windows.Forms.Panel
    Friend WithEvents Panel486 As System.Windows.Forms.Panel
    Friend WithEvents Panel487 As System.Windows.Forms.Panel
    Friend WithEvents Panel488 As System.Windows.Forms.Panel
    Friend WithEvents Panel489 As System.Windows.Forms.Panel
    Friend WithEvents Panel490 As System.Windows.Forms.Panel
    Friend WithEvents Panel491 As System.Windows.Forms.Panel
    Friend WithEvents Panel492 As System.Windows.Forms.Panel
    Friend WithEvents Panel493 As System.Windows.Forms.Panel
    Friend WithEvents Panel494 As System.Windows.Forms.Panel
    Friend WithEvents Panel495 As System.Windows.Forms.Panel
    Friend WithEvents Panel496 As System.Windows.Forms.Panel
    Friend WithEvents Panel497 As System.Windows.Forms.Panel
    Friend WithEvents Panel498 As System.Windows.Forms.Panel
    Friend WithEvents Panel499 As System.Windows.Forms.Panel
    Friend WithEvents Panel500 As System.Windows.Forms.Panel
    Friend WithEvents Panel501 As System.Windows.Forms.Panel
    Friend WithEvents Panel502 As System.Windows.Forms.Panel
    Friend WithEvents Panel503 As System.Windows.Forms.Panel
    Friend WithEvents Panel504 As System.Windows.Forms.Panel
    Friend WithEvents Panel505 As System.Windows.Forms.Panel
    Friend WithEvents Panel506 As System.Windows.Forms.Panel
    Friend WithEvents Panel507 As System.Windows.Forms.Panel
    Friend WithEvents Panel508 As System.Windows.Forms.Panel
    Friend WithEvents Panel509 As System.Windows.Forms.Panel
    Friend WithEvents Panel510 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Field order has no effect on a cell's place on screen or its drawing order, so the
    ''' out-of-sequence numbers can stay as they are.
    ''' </summary>
    Friend WithEvents Panel451 As System.Windows.Forms.Panel
    Friend WithEvents Panel421 As System.Windows.Forms.Panel
    Friend WithEvents Panel452 As System.Windows.Forms.Panel
    Friend WithEvents Panel422 As System.Windows.Forms.Panel
    Friend WithEvents Panel453 As System.Windows.Forms.Panel
    Friend WithEvents Panel423 As System.Windows.Forms.Panel
    Friend WithEvents Panel454 As System.Windows.Forms.Panel
    Friend WithEvents Panel424 As System.Windows.Forms.Panel
    Friend WithEvents Panel455 As System.Windows.Forms.Panel
    Friend WithEvents Panel425 As System.Windows.Forms.Panel
    Friend WithEvents Panel456 As System.Windows.Forms.Panel
    Friend WithEvents Panel426 As System.Windows.Forms.Panel
    Friend WithEvents Panel457 As System.Windows.Forms.Panel
    Friend WithEvents Panel427 As System.Windows.Forms.Panel
    Friend WithEvents Panel458 As System.Windows.Forms.Panel
    Friend WithEvents Panel428 As System.Windows.Forms.Panel
    Friend WithEvents Panel459 As System.Windows.Forms.Panel
End Class
