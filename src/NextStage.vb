Public Class NextStage

End Class
