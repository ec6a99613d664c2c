Partial Class EMR_EMRDashboard
    Inherits GlobalPage

End Class
