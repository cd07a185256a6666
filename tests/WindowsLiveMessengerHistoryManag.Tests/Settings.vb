' The forms share one UI thread and the registry, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
