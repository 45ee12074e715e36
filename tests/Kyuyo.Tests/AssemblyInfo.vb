' The forms share process-wide state (Common, settings, REPORT_PRINT_DIR): tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
