Partial Class Tuuti
    Inherits System.Windows.Forms.Form

    Friend WithEvents TB532 As TextBox

    Friend WithEvents TB531 As TextBox

    Friend WithEvents TB527 As TextBox

    Friend WithEvents TB521 As TextBox

    Friend WithEvents TB515 As TextBox

    Friend WithEvents TB509 As TextBox

    Friend WithEvents TB503 As TextBox

    Friend WithEvents TB497 As TextBox

    Friend WithEvents TB491 As TextBox

    Friend WithEvents TB485 As TextBox

    Friend WithEvents TB479 As TextBox

    Friend WithEvents TB467 As TextBox

    Friend WithEvents TB473 As TextBox

    Friend WithEvents TB496 As TextBox

    Friend WithEvents TB490 As TextBox

    Friend WithEvents TB484 As TextBox

    Friend WithEvents TB478 As TextBox

    Friend WithEvents TB526 As TextBox

    Friend WithEvents TB520 As TextBox

    Friend WithEvents TB514 As TextBox

    Friend WithEvents TB508 As TextBox

    Friend WithEvents TB502 As TextBox

    Friend WithEvents TB472 As TextBox

    Friend WithEvents TB525 As TextBox

    Friend WithEvents TB519 As TextBox

    Friend WithEvents TB513 As TextBox

    Friend WithEvents TB507 As TextBox

    Friend WithEvents TB501 As TextBox

    Friend WithEvents TB495 As TextBox

    Friend WithEvents TB489 As TextBox

    Friend WithEvents TB483 As TextBox

    Friend WithEvents TB477 As TextBox

    Friend WithEvents TB471 As TextBox

    Friend WithEvents TB466 As TextBox
End Class
