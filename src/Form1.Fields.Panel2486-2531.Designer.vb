Option Strict On
Option Explicit On
Imports System.IO.Compression
Imports System.Web.HttpUtility

Imports System.Resources

Imports Microsoft.Win32
Imports System.Drawing.Text
Imports System.Runtime.Serialization.Formatters.Binary

Imports System.Xml.Serialization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Public Shared Variables & Structures"

    ''' <summary>
    ''' WithEvents lets handlers with a Handles clause naming these fields attach to whatever Panel
    ''' the field holds. Assigning a different Panel moves those handlers to it, and setting the
    ''' field to Nothing detaches them, so replace a panel through the field rather than by adding a
    ''' new control.
    ''' </summary>
    Friend WithEvents Panel2486 As System.Windows.Forms.Panel
    Friend WithEvents Panel2487 As System.Windows.Forms.Panel
    Friend WithEvents Panel2488 As System.Windows.Forms.Panel
    Friend WithEvents Panel2489 As System.Windows.Forms.Panel
    Friend WithEvents Panel2490 As System.Windows.Forms.Panel
    Friend WithEvents Panel2491 As System.Windows.Forms.Panel
    Friend WithEvents Panel2492 As System.Windows.Forms.Panel
    Friend WithEvents Panel2493 As System.Windows.Forms.Panel
    Friend WithEvents Panel2494 As System.Windows.Forms.Panel
    Friend WithEvents Panel2495 As System.Windows.Forms.Panel
    Friend WithEvents Panel2496 As System.Windows.Forms.Panel
    Friend WithEvents Panel2497 As System.Windows.Forms.Panel
    Friend WithEvents Panel2498 As System.Windows.Forms.Panel
    Friend WithEvents Panel2499 As System.Windows.Forms.Panel
    Friend WithEvents Panel2500 As System.Windows.Forms.Panel
    Friend WithEvents Panel2501 As System.Windows.Forms.Panel
    Friend WithEvents Panel2502 As System.Windows.Forms.Panel
    Friend WithEvents Panel2503 As System.Windows.Forms.Panel
    Friend WithEvents Panel2504 As System.Windows.Forms.Panel
    Friend WithEvents Panel2505 As System.Windows.Forms.Panel
    Friend WithEvents Panel2506 As System.Windows.Forms.Panel
    Friend WithEvents Panel2507 As System.Windows.Forms.Panel
    Friend WithEvents Panel2508 As System.Windows.Forms.Panel
    Friend WithEvents Panel2509 As System.Windows.Forms.Panel
    Friend WithEvents Panel2510 As System.Windows.Forms.Panel
    Friend WithEvents Panel2511 As System.Windows.Forms.Panel
    Friend WithEvents Panel2512 As System.Windows.Forms.Panel
    Friend WithEvents Panel2513 As System.Windows.Forms.Panel
    Friend WithEvents Panel2514 As System.Windows.Forms.Panel
    Friend WithEvents Panel2515 As System.Windows.Forms.Panel
    Friend WithEvents Panel2516 As System.Windows.Forms.Panel
    Friend WithEvents Panel2517 As System.Windows.Forms.Panel
    Friend WithEvents Panel2518 As System.Windows.Forms.Panel
    Friend WithEvents Panel2519 As System.Windows.Forms.Panel
    Friend WithEvents Panel2520 As System.Windows.Forms.Panel
    Friend WithEvents Panel2521 As System.Windows.Forms.Panel
    Friend WithEvents Panel2522 As System.Windows.Forms.Panel
    Friend WithEvents Panel2523 As System.Windows.Forms.Panel
    Friend WithEvents Panel2524 As System.Windows.Forms.Panel
    Friend WithEvents Panel2525 As System.Windows.Forms.Panel
    Friend WithEvents Panel2526 As System.Windows.Forms.Panel
    Friend WithEvents Panel2527 As System.Windows.Forms.Panel
    Friend WithEvents Panel2528 As System.Windows.Forms.Panel
    Friend WithEvents Panel2529 As System.Windows.Forms.Panel
    Friend WithEvents Panel2530 As System.Windows.Forms.Panel
    Friend WithEvents Panel2531 As System.Windows.Forms.Panel


#End Region

End Class
