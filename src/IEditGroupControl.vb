''' <summary>
''' Declares a single RefreshData event for edit group controls to raise.
''' </summary>
Public Interface IEditGroupControl
    Event RefreshData As EventHandler

End Interface
