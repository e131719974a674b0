Partial Class ims20650AcUserAlertDM


End Class
