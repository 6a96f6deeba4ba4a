' The tests share the process's Console.Out, XCOMM_SCRIPT and Windows Forms messages: one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
