Public NotInheritable Class BufferedLog

    ''' <summary>
    ''' Private and never assigned here, so it stays Nothing until set.
    ''' </summary>
    Dim st_log As System.Text.StringBuilder 'Dung de log
    ''' <summary>
    ''' Start of the update run; end time follows.
    ''' </summary>
    Dim st_log_st As DateTime 'Thoi gian cap nhat
    Dim st_log_end As DateTime 'Thoi gian cap nhat

End Class
