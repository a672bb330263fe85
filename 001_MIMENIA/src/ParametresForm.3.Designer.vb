Partial Class ParametresForm
    Inherits DevExpress.XtraEditors.XtraForm

End Class
