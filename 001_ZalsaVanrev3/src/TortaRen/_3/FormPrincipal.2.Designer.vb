Imports ZalsaVan_rev._3
Namespace Global.ZalsaVan_rev._3
Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn505 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn506 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn507 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn508 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn509 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn510 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn511 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn512 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn513 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn514 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn515 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn516 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn517 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn518 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn519 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn520 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn521 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn522 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents TRAC_QUADRADADataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn523 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn524 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn525 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn526 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn527 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn528 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn529 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn530 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn531 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn532 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn533 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn534 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn535 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn536 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn537 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn538 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn539 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn540 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn541 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn542 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn543 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn544 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents TRAC_VAZADADataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn545 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn546 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn547 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn548 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn549 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn550 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn551 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn552 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn553 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn554 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn555 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn556 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn557 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn558 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn559 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn560 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn561 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn562 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn563 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn564 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn565 As DataGridViewTextBoxColumn
End Class
End Namespace
