Public Class CloseTraining

End Class
