Imports ZalsaVan_rev._3
Namespace Global.ZalsaVan_rev._3
Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn447 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn448 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn449 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn450 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn451 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn452 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn453 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn454 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn455 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn456 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents COMP_MICRODataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn457 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn458 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn459 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn460 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn461 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn462 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn463 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn464 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn465 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn466 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn467 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn468 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn469 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn470 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn471 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn472 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn473 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn474 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn475 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn476 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn477 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn478 As DataGridViewTextBoxColumn
    Friend WithEvents TRAC As TabPage
    Friend WithEvents TabControl7 As TabControl
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents TRAC_BROCADataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn479 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn480 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn481 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn482 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn483 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn484 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn485 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn486 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn487 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn488 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn489 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn490 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn491 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn492 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn493 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn494 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn495 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn496 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn497 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn498 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn499 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn500 As DataGridViewTextBoxColumn
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents TRAC_HELICEDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn501 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn502 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn503 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn504 As DataGridViewTextBoxColumn
End Class
End Namespace
