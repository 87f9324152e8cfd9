' Follow-up actions for article navigation, with None as 0.
Namespace GoToClasses
Public Enum enumGoToArticleAction
    None = 0
    ProduceArticleSet = 1
    StartOrder = 2
End Enum
End Namespace
