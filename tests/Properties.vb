' The programs' forms share one X display and per-thread My objects: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
