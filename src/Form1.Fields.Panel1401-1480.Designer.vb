Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents ties any Handles clause to the field rather than to one Panel object. Assigning
    ''' another Panel moves those handlers to it, and while the field is Nothing it raises no
    ''' events.
    ''' </summary>
    Friend WithEvents Panel1447 As System.Windows.Forms.Panel
    Friend WithEvents Panel1448 As System.Windows.Forms.Panel
    Friend WithEvents Panel1449 As System.Windows.Forms.Panel
    Friend WithEvents Panel1450 As System.Windows.Forms.Panel
    Friend WithEvents Panel1451 As System.Windows.Forms.Panel
    Friend WithEvents Panel1452 As System.Windows.Forms.Panel
    Friend WithEvents Panel1453 As System.Windows.Forms.Panel
    Friend WithEvents Panel1454 As System.Windows.Forms.Panel
    Friend WithEvents Panel1455 As System.Windows.Forms.Panel
    Friend WithEvents Panel1456 As System.Windows.Forms.Panel
    Friend WithEvents Panel1457 As System.Windows.Forms.Panel
    Friend WithEvents Panel1458 As System.Windows.Forms.Panel
    Friend WithEvents Panel1459 As System.Windows.Forms.Panel
    Friend WithEvents Panel1460 As System.Windows.Forms.Panel
    Friend WithEvents Panel1461 As System.Windows.Forms.Panel
    Friend WithEvents Panel1462 As System.Windows.Forms.Panel
    Friend WithEvents Panel1463 As System.Windows.Forms.Panel
    Friend WithEvents Panel1464 As System.Windows.Forms.Panel
    Friend WithEvents Panel1465 As System.Windows.Forms.Panel
    Friend WithEvents Panel1466 As System.Windows.Forms.Panel
    Friend WithEvents Panel1467 As System.Windows.Forms.Panel
    Friend WithEvents Panel1468 As System.Windows.Forms.Panel
    Friend WithEvents Panel1469 As System.Windows.Forms.Panel
    Friend WithEvents Panel1470 As System.Windows.Forms.Panel
    Friend WithEvents Panel1471 As System.Windows.Forms.Panel
    Friend WithEvents Panel1472 As System.Windows.Forms.Panel
    Friend WithEvents Panel1473 As System.Windows.Forms.Panel
    Friend WithEvents Panel1474 As System.Windows.Forms.Panel
    Friend WithEvents Panel1475 As System.Windows.Forms.Panel
    Friend WithEvents Panel1476 As System.Windows.Forms.Panel
    Friend WithEvents Panel1477 As System.Windows.Forms.Panel
    Friend WithEvents Panel1478 As System.Windows.Forms.Panel
    Friend WithEvents Panel1479 As System.Windows.Forms.Panel
    Friend WithEvents Panel1480 As System.Windows.Forms.Panel
    Friend WithEvents Panel1401 As System.Windows.Forms.Panel
    Friend WithEvents Panel1402 As System.Windows.Forms.Panel
    Friend WithEvents Panel1403 As System.Windows.Forms.Panel
    Friend WithEvents Panel1404 As System.Windows.Forms.Panel
    Friend WithEvents Panel1405 As System.Windows.Forms.Panel
    Friend WithEvents Panel1406 As System.Windows.Forms.Panel
    Friend WithEvents Panel1407 As System.Windows.Forms.Panel
    Friend WithEvents Panel1408 As System.Windows.Forms.Panel
    Friend WithEvents Panel1409 As System.Windows.Forms.Panel
    Friend WithEvents Panel1410 As System.Windows.Forms.Panel
    Friend WithEvents Panel1411 As System.Windows.Forms.Panel
    Friend WithEvents Panel1412 As System.Windows.Forms.Panel
End Class
