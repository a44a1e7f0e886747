' The jobs share one program state (mdl's connection, the user, the open forms): tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
