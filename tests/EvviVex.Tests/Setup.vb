' The tests share one set of stand-in servers, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
