Partial Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button426 As System.Windows.Forms.Button
    Friend WithEvents Button420 As System.Windows.Forms.Button
    Friend WithEvents Button419 As System.Windows.Forms.Button
    Friend WithEvents Button425 As System.Windows.Forms.Button
    Friend WithEvents Button418 As System.Windows.Forms.Button
    Friend WithEvents Button417 As System.Windows.Forms.Button
    Friend WithEvents Button424 As System.Windows.Forms.Button
    Friend WithEvents Button416 As System.Windows.Forms.Button
    Friend WithEvents Button401 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panlButton As System.Windows.Forms.Panel
    Friend WithEvents Button445 As System.Windows.Forms.Button
    Friend WithEvents Button447 As System.Windows.Forms.Button
    Friend WithEvents Button446 As System.Windows.Forms.Button
    Friend WithEvents Button444 As System.Windows.Forms.Button
    Friend WithEvents Button443 As System.Windows.Forms.Button
    Friend WithEvents Button442 As System.Windows.Forms.Button
    Friend WithEvents Button430 As System.Windows.Forms.Button
    Friend WithEvents Button441 As System.Windows.Forms.Button
    Friend WithEvents Button435 As System.Windows.Forms.Button
    Friend WithEvents Button434 As System.Windows.Forms.Button
    Friend WithEvents Button440 As System.Windows.Forms.Button
    Friend WithEvents Button433 As System.Windows.Forms.Button
    Friend WithEvents Button432 As System.Windows.Forms.Button
    Friend WithEvents Button439 As System.Windows.Forms.Button
    Friend WithEvents Button431 As System.Windows.Forms.Button
    Friend WithEvents Button438 As System.Windows.Forms.Button
    Friend WithEvents Button437 As System.Windows.Forms.Button
    Friend WithEvents Button436 As System.Windows.Forms.Button
    Friend WithEvents Button429 As System.Windows.Forms.Button
    Friend WithEvents Button428 As System.Windows.Forms.Button
    Friend WithEvents Button412 As System.Windows.Forms.Button
    Friend WithEvents Button408 As System.Windows.Forms.Button
    Friend WithEvents Button427 As System.Windows.Forms.Button
    Friend WithEvents Button415 As System.Windows.Forms.Button
End Class
