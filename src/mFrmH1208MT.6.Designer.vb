Imports cntFkeyPanel86
Imports cntHaedPanel86


Partial Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

End Class
