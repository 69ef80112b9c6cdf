Partial Class CustomerListForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents FieldOptionButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button

End Class
