Imports cntFkeyPanel86
Imports cntHaedPanel86


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mFrmH1208MT
    Inherits System.Windows.Forms.Form

End Class
