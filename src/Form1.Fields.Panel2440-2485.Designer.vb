Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2440 As System.Windows.Forms.Panel
    Friend WithEvents Panel2441 As System.Windows.Forms.Panel
    Friend WithEvents Panel2442 As System.Windows.Forms.Panel
    Friend WithEvents Panel2443 As System.Windows.Forms.Panel
    Friend WithEvents Panel2444 As System.Windows.Forms.Panel
    Friend WithEvents Panel2445 As System.Windows.Forms.Panel
    Friend WithEvents Panel2446 As System.Windows.Forms.Panel
    Friend WithEvents Panel2447 As System.Windows.Forms.Panel
    Friend WithEvents Panel2448 As System.Windows.Forms.Panel
    Friend WithEvents Panel2449 As System.Windows.Forms.Panel
    Friend WithEvents Panel2450 As System.Windows.Forms.Panel
    Friend WithEvents Panel2451 As System.Windows.Forms.Panel
    Friend WithEvents Panel2452 As System.Windows.Forms.Panel
    Friend WithEvents Panel2453 As System.Windows.Forms.Panel
    Friend WithEvents Panel2454 As System.Windows.Forms.Panel
    Friend WithEvents Panel2455 As System.Windows.Forms.Panel
    Friend WithEvents Panel2456 As System.Windows.Forms.Panel
    Friend WithEvents Panel2457 As System.Windows.Forms.Panel
    Friend WithEvents Panel2458 As System.Windows.Forms.Panel
    Friend WithEvents Panel2459 As System.Windows.Forms.Panel
    Friend WithEvents Panel2460 As System.Windows.Forms.Panel
    Friend WithEvents Panel2461 As System.Windows.Forms.Panel
    Friend WithEvents Panel2462 As System.Windows.Forms.Panel
    Friend WithEvents Panel2463 As System.Windows.Forms.Panel
    Friend WithEvents Panel2464 As System.Windows.Forms.Panel
    Friend WithEvents Panel2465 As System.Windows.Forms.Panel
    Friend WithEvents Panel2466 As System.Windows.Forms.Panel
    Friend WithEvents Panel2467 As System.Windows.Forms.Panel
    Friend WithEvents Panel2468 As System.Windows.Forms.Panel
    Friend WithEvents Panel2469 As System.Windows.Forms.Panel
    Friend WithEvents Panel2470 As System.Windows.Forms.Panel
    Friend WithEvents Panel2471 As System.Windows.Forms.Panel
    Friend WithEvents Panel2472 As System.Windows.Forms.Panel
    Friend WithEvents Panel2473 As System.Windows.Forms.Panel
    Friend WithEvents Panel2474 As System.Windows.Forms.Panel
    Friend WithEvents Panel2475 As System.Windows.Forms.Panel
    Friend WithEvents Panel2476 As System.Windows.Forms.Panel
    Friend WithEvents Panel2477 As System.Windows.Forms.Panel
    Friend WithEvents Panel2478 As System.Windows.Forms.Panel
    Friend WithEvents Panel2479 As System.Windows.Forms.Panel
    Friend WithEvents Panel2480 As System.Windows.Forms.Panel
    Friend WithEvents Panel2481 As System.Windows.Forms.Panel
    Friend WithEvents Panel2482 As System.Windows.Forms.Panel
    Friend WithEvents Panel2483 As System.Windows.Forms.Panel
    Friend WithEvents Panel2484 As System.Windows.Forms.Panel
    Friend WithEvents Panel2485 As System.Windows.Forms.Panel

End Class
