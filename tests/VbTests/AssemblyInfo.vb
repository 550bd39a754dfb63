' The forms share one message loop and one board stand-in: tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
