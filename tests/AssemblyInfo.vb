' The tests share the program's static state and Windows Forms' one UI thread: run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
