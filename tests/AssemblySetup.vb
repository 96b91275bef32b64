' The windows under test share one X connection under Mono, so tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
