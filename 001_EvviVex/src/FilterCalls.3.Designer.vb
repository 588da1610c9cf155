Partial Class FilterCalls
    Inherits System.Windows.Forms.Form

End Class
