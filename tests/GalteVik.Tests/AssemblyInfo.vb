' The tests share one stand-in controller and close each other's message boxes: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
