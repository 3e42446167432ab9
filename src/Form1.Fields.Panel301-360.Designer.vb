Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are WithEvents, so any Handles clause naming one follows whatever panel the
    ''' field holds. Assigning a new panel moves its handlers to that panel, and setting Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Panel353 As System.Windows.Forms.Panel
    Friend WithEvents Panel354 As System.Windows.Forms.Panel
    Friend WithEvents Panel355 As System.Windows.Forms.Panel
    Friend WithEvents Panel356 As System.Windows.Forms.Panel
    Friend WithEvents Panel357 As System.Windows.Forms.Panel
    Friend WithEvents Panel358 As System.Windows.Forms.Panel
    Friend WithEvents Panel359 As System.Windows.Forms.Panel
    Friend WithEvents Panel360 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Where a field sits in the class does not set where its panel appears on the form or its tab
    ''' order, so these groups need not follow their numeric suffixes.
    ''' </summary>
    Friend WithEvents Panel321 As System.Windows.Forms.Panel
    Friend WithEvents Panel322 As System.Windows.Forms.Panel
    Friend WithEvents Panel323 As System.Windows.Forms.Panel
    Friend WithEvents Panel324 As System.Windows.Forms.Panel
    Friend WithEvents Panel325 As System.Windows.Forms.Panel
    Friend WithEvents Panel326 As System.Windows.Forms.Panel
    Friend WithEvents Panel327 As System.Windows.Forms.Panel
    Friend WithEvents Panel328 As System.Windows.Forms.Panel
    Friend WithEvents Panel329 As System.Windows.Forms.Panel
    Friend WithEvents Panel330 As System.Windows.Forms.Panel
    Friend WithEvents Panel331 As System.Windows.Forms.Panel
    Friend WithEvents Panel332 As System.Windows.Forms.Panel
    Friend WithEvents Panel333 As System.Windows.Forms.Panel
    Friend WithEvents Panel334 As System.Windows.Forms.Panel
    Friend WithEvents Panel335 As System.Windows.Forms.Panel
    Friend WithEvents Panel336 As System.Windows.Forms.Panel
    Friend WithEvents Panel337 As System.Windows.Forms.Panel
    Friend WithEvents Panel338 As System.Windows.Forms.Panel
    Friend WithEvents Panel339 As System.Windows.Forms.Panel
    Friend WithEvents Panel340 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach each panel by name, so renaming one
    ''' also breaks those references.
    ''' </summary>
    Friend WithEvents Panel301 As System.Windows.Forms.Panel
    Friend WithEvents Panel302 As System.Windows.Forms.Panel
    Friend WithEvents Panel303 As System.Windows.Forms.Panel
    Friend WithEvents Panel304 As System.Windows.Forms.Panel
    Friend WithEvents Panel305 As System.Windows.Forms.Panel
    Friend WithEvents Panel306 As System.Windows.Forms.Panel
    Friend WithEvents Panel307 As System.Windows.Forms.Panel
    Friend WithEvents Panel308 As System.Windows.Forms.Panel
    Friend WithEvents Panel309 As System.Windows.Forms.Panel
    Friend WithEvents Panel310 As System.Windows.Forms.Panel
    Friend WithEvents Panel311 As System.Windows.Forms.Panel
    Friend WithEvents Panel312 As System.Windows.Forms.Panel
    Friend WithEvents Panel313 As System.Windows.Forms.Panel
    Friend WithEvents Panel314 As System.Windows.Forms.Panel
    Friend WithEvents Panel315 As System.Windows.Forms.Panel
    Friend WithEvents Panel316 As System.Windows.Forms.Panel
    Friend WithEvents Panel317 As System.Windows.Forms.Panel
    Friend WithEvents Panel318 As System.Windows.Forms.Panel
    Friend WithEvents Panel319 As System.Windows.Forms.Panel
    Friend WithEvents Panel320 As System.Windows.Forms.Panel

End Class
