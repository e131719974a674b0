Partial Public Class ims24540AcPOSEReceiptWhatsappTemplateDM
    Partial Class AcPOSEReceiptWhatsAppTemplateDataTable

    End Class

End Class
