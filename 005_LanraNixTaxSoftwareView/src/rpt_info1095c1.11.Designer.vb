Partial Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Microsoft Windows Forms Designer
    'It can be modified using the Microsoft Windows Forms Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim SelectQuery6 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column264 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression264 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column265 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression265 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column266 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression266 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column267 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression267 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column268 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression268 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column269 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression269 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column270 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression270 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column271 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression271 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column272 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression272 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column273 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression273 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column274 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression274 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column275 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression275 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column276 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression276 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column277 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression277 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column278 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression278 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column279 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression279 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column280 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression280 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column281 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression281 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column282 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression282 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column283 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression283 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column284 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression284 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column285 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression285 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column286 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression286 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column287 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression287 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column288 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression288 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column289 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression289 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column290 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression290 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column291 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression291 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column292 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression292 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column293 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression293 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column294 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression294 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column295 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression295 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column296 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression296 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column297 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression297 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column298 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression298 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column299 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression299 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column300 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression300 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column301 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression301 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column302 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression302 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column303 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression303 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column304 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression304 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column305 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression305 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column306 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression306 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column307 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression307 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column308 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression308 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column309 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression309 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column310 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression310 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column311 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression311 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column312 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression312 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column313 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression313 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column314 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression314 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column315 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression315 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column316 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression316 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column317 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression317 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column318 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression318 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column319 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression319 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column320 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression320 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column321 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression321 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column322 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression322 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column323 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression323 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column324 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression324 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column325 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression325 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column326 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression326 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column327 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression327 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column328 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression328 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column329 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression329 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column330 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression330 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column331 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression331 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column332 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression332 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column333 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression333 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column334 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression334 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column335 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression335 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column336 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression336 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column337 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression337 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column338 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression338 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column339 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression339 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column340 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression340 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column341 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression341 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column342 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression342 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column343 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression343 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column344 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression344 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column345 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression345 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column346 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression346 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column347 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression347 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column348 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression348 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column349 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression349 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column350 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression350 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column351 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression351 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column352 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression352 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column353 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression353 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column354 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression354 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column355 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression355 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column356 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression356 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column357 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression357 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column358 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression358 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column359 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression359 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column360 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression360 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column361 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression361 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column362 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression362 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column363 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression363 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column364 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression364 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column365 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression365 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column366 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression366 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column367 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression367 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column368 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression368 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column369 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression369 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column370 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression370 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column371 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression371 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column372 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression372 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column373 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression373 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column374 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression374 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column375 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression375 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column376 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression376 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column377 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression377 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column378 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression378 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column379 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression379 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column380 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression380 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column381 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression381 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column382 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression382 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column383 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression383 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column384 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression384 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column385 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression385 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column386 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression386 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column387 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression387 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column388 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression388 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column389 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression389 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column390 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression390 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column391 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression391 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column392 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression392 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column393 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression393 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column394 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression394 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column395 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression395 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column396 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression396 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column397 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression397 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column398 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression398 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column399 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression399 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column400 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression400 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column401 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression401 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column402 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression402 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column403 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression403 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column404 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression404 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column405 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression405 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column406 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression406 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column407 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression407 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column408 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression408 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column409 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression409 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column410 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression410 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column411 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression411 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column412 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression412 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column413 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression413 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column414 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression414 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column415 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression415 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column416 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression416 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column417 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression417 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column418 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression418 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column419 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression419 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column420 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression420 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column421 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression421 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column422 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression422 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column423 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression423 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column424 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression424 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column425 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression425 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column426 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression426 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column427 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression427 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column428 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression428 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column429 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression429 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column430 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression430 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column431 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression431 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column432 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression432 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column433 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression433 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column434 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression434 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column435 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression435 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column436 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression436 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column437 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression437 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column438 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression438 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column439 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression439 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column440 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression440 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column441 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression441 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column442 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression442 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column443 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression443 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column444 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression444 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column445 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression445 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column446 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression446 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column447 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression447 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column448 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression448 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column449 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression449 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column450 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression450 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column451 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression451 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column452 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression452 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column453 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression453 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column454 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression454 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column455 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression455 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column456 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression456 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column457 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression457 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column458 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression458 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column459 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression459 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column460 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression460 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column461 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression461 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column462 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression462 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column463 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression463 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column464 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression464 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column465 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression465 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column466 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression466 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column467 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression467 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column468 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression468 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column469 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression469 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column470 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression470 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column471 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression471 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column472 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression472 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column473 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression473 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column474 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression474 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column475 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression475 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column476 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression476 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column477 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression477 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column478 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression478 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column479 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression479 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column480 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression480 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column481 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression481 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column482 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression482 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column483 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression483 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column484 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression484 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column485 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression485 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column486 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression486 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column487 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression487 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column488 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression488 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column489 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression489 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column490 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression490 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column491 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression491 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column492 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression492 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column493 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression493 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column494 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression494 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column495 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression495 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column496 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression496 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column497 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression497 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column498 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression498 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column499 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression499 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column500 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression500 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column501 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression501 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column502 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression502 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column503 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression503 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column504 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression504 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column505 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression505 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column506 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression506 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column507 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression507 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column508 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression508 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column509 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression509 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column510 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression510 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column511 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression511 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column512 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression512 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column513 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression513 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column514 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression514 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column515 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression515 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column516 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression516 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column517 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression517 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column518 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression518 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column519 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression519 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column520 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression520 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column521 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression521 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column522 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression522 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column523 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression523 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column524 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression524 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column525 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression525 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column526 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression526 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column527 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression527 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column528 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression528 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column529 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression529 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column530 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression530 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column531 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression531 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column532 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression532 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column533 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression533 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column534 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression534 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column535 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression535 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column536 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression536 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column537 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression537 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column538 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression538 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column539 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression539 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column540 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression540 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column541 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression541 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column542 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression542 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column543 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression543 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column544 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression544 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column545 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression545 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column546 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression546 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column547 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression547 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column548 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression548 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column549 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression549 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column550 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression550 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column551 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression551 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column552 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression552 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column553 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression553 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column554 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression554 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column555 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression555 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column556 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression556 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column557 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression557 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column558 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression558 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column559 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression559 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column560 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression560 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column561 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression561 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column562 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression562 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column563 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression563 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column564 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression564 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column565 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression565 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column566 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression566 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column567 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression567 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column568 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression568 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column569 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression569 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column570 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression570 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column571 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression571 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column572 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression572 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column573 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression573 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column574 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression574 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column575 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression575 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column576 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression576 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column577 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression577 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column578 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression578 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column579 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression579 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column580 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression580 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column581 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression581 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column582 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression582 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column583 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression583 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column584 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression584 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column585 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression585 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column586 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression586 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column587 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression587 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column588 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression588 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column589 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression589 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column590 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression590 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column591 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression591 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column592 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression592 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column593 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression593 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column594 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression594 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column595 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression595 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column596 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression596 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1095c1))
        ColumnExpression264.ColumnName = "Id"
        Table6.Name = "viewForm1095CPerRecipientPerFiler"
        ColumnExpression264.Table = Table6
        Column264.Expression = ColumnExpression264
        ColumnExpression265.ColumnName = "COMPFEDID"
        ColumnExpression265.Table = Table6
        Column265.Expression = ColumnExpression265
        ColumnExpression266.ColumnName = "P_NAME"
        ColumnExpression266.Table = Table6
        Column266.Expression = ColumnExpression266
        ColumnExpression267.ColumnName = "P_NAME2"
        ColumnExpression267.Table = Table6
        Column267.Expression = ColumnExpression267
        ColumnExpression268.ColumnName = "Location"
        ColumnExpression268.Table = Table6
        Column268.Expression = ColumnExpression268
        ColumnExpression269.ColumnName = "FEDERALID"
        ColumnExpression269.Table = Table6
        Column269.Expression = ColumnExpression269
        ColumnExpression270.ColumnName = "P_ADDRLN1"
        ColumnExpression270.Table = Table6
        Column270.Expression = ColumnExpression270
        ColumnExpression271.ColumnName = "P_ADDRLN2"
        ColumnExpression271.Table = Table6
        Column271.Expression = ColumnExpression271
        ColumnExpression272.ColumnName = "FilerCity"
        ColumnExpression272.Table = Table6
        Column272.Expression = ColumnExpression272
        ColumnExpression273.ColumnName = "FilerState"
        ColumnExpression273.Table = Table6
        Column273.Expression = ColumnExpression273
        ColumnExpression274.ColumnName = "FilerZip"
        ColumnExpression274.Table = Table6
        Column274.Expression = ColumnExpression274
        ColumnExpression275.ColumnName = "Phone"
        ColumnExpression275.Table = Table6
        Column275.Expression = ColumnExpression275
        ColumnExpression276.ColumnName = "R_SSN"
        ColumnExpression276.Table = Table6
        Column276.Expression = ColumnExpression276
        ColumnExpression277.ColumnName = "R_NAME2"
        ColumnExpression277.Table = Table6
        Column277.Expression = ColumnExpression277
        ColumnExpression278.ColumnName = "R_FNAME"
        ColumnExpression278.Table = Table6
        Column278.Expression = ColumnExpression278
        ColumnExpression279.ColumnName = "R_LNAME"
        ColumnExpression279.Table = Table6
        Column279.Expression = ColumnExpression279
        ColumnExpression280.ColumnName = "R_MNAME"
        ColumnExpression280.Table = Table6
        Column280.Expression = ColumnExpression280
        ColumnExpression281.ColumnName = "R_SUFFIX"
        ColumnExpression281.Table = Table6
        Column281.Expression = ColumnExpression281
        ColumnExpression282.ColumnName = "RecAddress1"
        ColumnExpression282.Table = Table6
        Column282.Expression = ColumnExpression282
        ColumnExpression283.ColumnName = "RecAddress2"
        ColumnExpression283.Table = Table6
        Column283.Expression = ColumnExpression283
        ColumnExpression284.ColumnName = "RecCity"
        ColumnExpression284.Table = Table6
        Column284.Expression = ColumnExpression284
        ColumnExpression285.ColumnName = "RecState"
        ColumnExpression285.Table = Table6
        Column285.Expression = ColumnExpression285
        ColumnExpression286.ColumnName = "RecZip"
        ColumnExpression286.Table = Table6
        Column286.Expression = ColumnExpression286
        ColumnExpression287.ColumnName = "PERSID"
        ColumnExpression287.Table = Table6
        Column287.Expression = ColumnExpression287
        ColumnExpression288.ColumnName = "IsCOVERAGE"
        ColumnExpression288.Table = Table6
        Column288.Expression = ColumnExpression288
        ColumnExpression289.ColumnName = "CurrentAge"
        ColumnExpression289.Table = Table6
        Column289.Expression = ColumnExpression289
        ColumnExpression290.ColumnName = "StartMonth"
        ColumnExpression290.Table = Table6
        Column290.Expression = ColumnExpression290
        ColumnExpression291.ColumnName = "CoverageAllMonths"
        ColumnExpression291.Table = Table6
        Column291.Expression = ColumnExpression291
        ColumnExpression292.ColumnName = "CoverageJan"
        ColumnExpression292.Table = Table6
        Column292.Expression = ColumnExpression292
        ColumnExpression293.ColumnName = "CoverageFeb"
        ColumnExpression293.Table = Table6
        Column293.Expression = ColumnExpression293
        ColumnExpression294.ColumnName = "CoverageMar"
        ColumnExpression294.Table = Table6
        Column294.Expression = ColumnExpression294
        ColumnExpression295.ColumnName = "CoverageApril"
        ColumnExpression295.Table = Table6
        Column295.Expression = ColumnExpression295
        ColumnExpression296.ColumnName = "CoverageMay"
        ColumnExpression296.Table = Table6
        Column296.Expression = ColumnExpression296
        ColumnExpression297.ColumnName = "CoverageJune"
        ColumnExpression297.Table = Table6
        Column297.Expression = ColumnExpression297
        ColumnExpression298.ColumnName = "CoverageJuly"
        ColumnExpression298.Table = Table6
        Column298.Expression = ColumnExpression298
        ColumnExpression299.ColumnName = "CoverageAug"
        ColumnExpression299.Table = Table6
        Column299.Expression = ColumnExpression299
        ColumnExpression300.ColumnName = "CoverageSep"
        ColumnExpression300.Table = Table6
        Column300.Expression = ColumnExpression300
        ColumnExpression301.ColumnName = "CoverageOct"
        ColumnExpression301.Table = Table6
        Column301.Expression = ColumnExpression301
        ColumnExpression302.ColumnName = "CoverageNov"
        ColumnExpression302.Table = Table6
        Column302.Expression = ColumnExpression302
        ColumnExpression303.ColumnName = "CoverageDec"
        ColumnExpression303.Table = Table6
        Column303.Expression = ColumnExpression303
        ColumnExpression304.ColumnName = "ContributionAllMonths"
        ColumnExpression304.Table = Table6
        Column304.Expression = ColumnExpression304
        ColumnExpression305.ColumnName = "ContributionJan"
        ColumnExpression305.Table = Table6
        Column305.Expression = ColumnExpression305
        ColumnExpression306.ColumnName = "ContributionFeb"
        ColumnExpression306.Table = Table6
        Column306.Expression = ColumnExpression306
        ColumnExpression307.ColumnName = "ContributionMar"
        ColumnExpression307.Table = Table6
        Column307.Expression = ColumnExpression307
        ColumnExpression308.ColumnName = "ContributionApril"
        ColumnExpression308.Table = Table6
        Column308.Expression = ColumnExpression308
        ColumnExpression309.ColumnName = "ContributionMay"
        ColumnExpression309.Table = Table6
        Column309.Expression = ColumnExpression309
        ColumnExpression310.ColumnName = "ContributionJune"
        ColumnExpression310.Table = Table6
        Column310.Expression = ColumnExpression310
        ColumnExpression311.ColumnName = "ContributionJuly"
        ColumnExpression311.Table = Table6
        Column311.Expression = ColumnExpression311
        ColumnExpression312.ColumnName = "ContributionAug"
        ColumnExpression312.Table = Table6
        Column312.Expression = ColumnExpression312
        ColumnExpression313.ColumnName = "ContributionSep"
        ColumnExpression313.Table = Table6
        Column313.Expression = ColumnExpression313
        ColumnExpression314.ColumnName = "ContributionOct"
        ColumnExpression314.Table = Table6
        Column314.Expression = ColumnExpression314
        ColumnExpression315.ColumnName = "ContributionNov"
        ColumnExpression315.Table = Table6
        Column315.Expression = ColumnExpression315
        ColumnExpression316.ColumnName = "ContributionDec"
        ColumnExpression316.Table = Table6
        Column316.Expression = ColumnExpression316
        ColumnExpression317.ColumnName = "Section4980hAllMonths"
        ColumnExpression317.Table = Table6
        Column317.Expression = ColumnExpression317
        ColumnExpression318.ColumnName = "Section4980hJan"
        ColumnExpression318.Table = Table6
        Column318.Expression = ColumnExpression318
        ColumnExpression319.ColumnName = "Section4980hFeb"
        ColumnExpression319.Table = Table6
        Column319.Expression = ColumnExpression319
        ColumnExpression320.ColumnName = "Section4980hMar"
        ColumnExpression320.Table = Table6
        Column320.Expression = ColumnExpression320
        ColumnExpression321.ColumnName = "Section4980hApril"
        ColumnExpression321.Table = Table6
        Column321.Expression = ColumnExpression321
        ColumnExpression322.ColumnName = "Section4980hMay"
        ColumnExpression322.Table = Table6
        Column322.Expression = ColumnExpression322
        ColumnExpression323.ColumnName = "Section4980hJune"
        ColumnExpression323.Table = Table6
        Column323.Expression = ColumnExpression323
        ColumnExpression324.ColumnName = "Section4980hJuly"
        ColumnExpression324.Table = Table6
        Column324.Expression = ColumnExpression324
        ColumnExpression325.ColumnName = "Section4980hAug"
        ColumnExpression325.Table = Table6
        Column325.Expression = ColumnExpression325
        ColumnExpression326.ColumnName = "Section4980hSep"
        ColumnExpression326.Table = Table6
        Column326.Expression = ColumnExpression326
        ColumnExpression327.ColumnName = "Section4980hOct"
        ColumnExpression327.Table = Table6
        Column327.Expression = ColumnExpression327
        ColumnExpression328.ColumnName = "Section4980hNov"
        ColumnExpression328.Table = Table6
        Column328.Expression = ColumnExpression328
        ColumnExpression329.ColumnName = "Section4980hDec"
        ColumnExpression329.Table = Table6
        Column329.Expression = ColumnExpression329
        ColumnExpression330.ColumnName = "ZipCodeAllMonths"
        ColumnExpression330.Table = Table6
        Column330.Expression = ColumnExpression330
        ColumnExpression331.ColumnName = "ZipCodeJan"
        ColumnExpression331.Table = Table6
        Column331.Expression = ColumnExpression331
        ColumnExpression332.ColumnName = "ZipCodeFeb"
        ColumnExpression332.Table = Table6
        Column332.Expression = ColumnExpression332
        ColumnExpression333.ColumnName = "ZipCodeMar"
        ColumnExpression333.Table = Table6
        Column333.Expression = ColumnExpression333
        ColumnExpression334.ColumnName = "ZipCodeApr"
        ColumnExpression334.Table = Table6
        Column334.Expression = ColumnExpression334
        ColumnExpression335.ColumnName = "ZipCodeMay"
        ColumnExpression335.Table = Table6
        Column335.Expression = ColumnExpression335
        ColumnExpression336.ColumnName = "ZipCodeJune"
        ColumnExpression336.Table = Table6
        Column336.Expression = ColumnExpression336
        ColumnExpression337.ColumnName = "ZipCodeJuly"
        ColumnExpression337.Table = Table6
        Column337.Expression = ColumnExpression337
        ColumnExpression338.ColumnName = "ZipCodeAug"
        ColumnExpression338.Table = Table6
        Column338.Expression = ColumnExpression338
        ColumnExpression339.ColumnName = "ZipCodeSep"
        ColumnExpression339.Table = Table6
        Column339.Expression = ColumnExpression339
        ColumnExpression340.ColumnName = "ZipCodeOct"
        ColumnExpression340.Table = Table6
        Column340.Expression = ColumnExpression340
        ColumnExpression341.ColumnName = "ZipCodeNov"
        ColumnExpression341.Table = Table6
        Column341.Expression = ColumnExpression341
        ColumnExpression342.ColumnName = "ZipCodeDec"
        ColumnExpression342.Table = Table6
        Column342.Expression = ColumnExpression342
        ColumnExpression343.ColumnName = "L18_FirstName"
        ColumnExpression343.Table = Table6
        Column343.Expression = ColumnExpression343
        ColumnExpression344.ColumnName = "L18_MI"
        ColumnExpression344.Table = Table6
        Column344.Expression = ColumnExpression344
        ColumnExpression345.ColumnName = "L18_LastName"
        ColumnExpression345.Table = Table6
        Column345.Expression = ColumnExpression345
        ColumnExpression346.ColumnName = "L18_Suffix"
        ColumnExpression346.Table = Table6
        Column346.Expression = ColumnExpression346
        ColumnExpression347.ColumnName = "L18_TIN"
        ColumnExpression347.Table = Table6
        Column347.Expression = ColumnExpression347
        ColumnExpression348.ColumnName = "L18_Dob"
        ColumnExpression348.Table = Table6
        Column348.Expression = ColumnExpression348
        ColumnExpression349.ColumnName = "Is18AllMonths"
        ColumnExpression349.Table = Table6
        Column349.Expression = ColumnExpression349
        ColumnExpression350.ColumnName = "Is18Jan"
        ColumnExpression350.Table = Table6
        Column350.Expression = ColumnExpression350
        ColumnExpression351.ColumnName = "Is18Feb"
        ColumnExpression351.Table = Table6
        Column351.Expression = ColumnExpression351
        ColumnExpression352.ColumnName = "Is18Mar"
        ColumnExpression352.Table = Table6
        Column352.Expression = ColumnExpression352
        ColumnExpression353.ColumnName = "Is18April"
        ColumnExpression353.Table = Table6
        Column353.Expression = ColumnExpression353
        ColumnExpression354.ColumnName = "Is18May"
        ColumnExpression354.Table = Table6
        Column354.Expression = ColumnExpression354
        ColumnExpression355.ColumnName = "Is18June"
        ColumnExpression355.Table = Table6
        Column355.Expression = ColumnExpression355
        ColumnExpression356.ColumnName = "Is18July"
        ColumnExpression356.Table = Table6
        Column356.Expression = ColumnExpression356
        ColumnExpression357.ColumnName = "Is18Aug"
        ColumnExpression357.Table = Table6
        Column357.Expression = ColumnExpression357
        ColumnExpression358.ColumnName = "Is18Sep"
        ColumnExpression358.Table = Table6
        Column358.Expression = ColumnExpression358
        ColumnExpression359.ColumnName = "Is18Oct"
        ColumnExpression359.Table = Table6
        Column359.Expression = ColumnExpression359
        ColumnExpression360.ColumnName = "Is18Nov"
        ColumnExpression360.Table = Table6
        Column360.Expression = ColumnExpression360
        ColumnExpression361.ColumnName = "Is18Dec"
        ColumnExpression361.Table = Table6
        Column361.Expression = ColumnExpression361
        ColumnExpression362.ColumnName = "L19_FirstName"
        ColumnExpression362.Table = Table6
        Column362.Expression = ColumnExpression362
        ColumnExpression363.ColumnName = "L19_MI"
        ColumnExpression363.Table = Table6
        Column363.Expression = ColumnExpression363
        ColumnExpression364.ColumnName = "L19_LastName"
        ColumnExpression364.Table = Table6
        Column364.Expression = ColumnExpression364
        ColumnExpression365.ColumnName = "L19_Suffix"
        ColumnExpression365.Table = Table6
        Column365.Expression = ColumnExpression365
        ColumnExpression366.ColumnName = "L19_TIN"
        ColumnExpression366.Table = Table6
        Column366.Expression = ColumnExpression366
        ColumnExpression367.ColumnName = "L19_Dob"
        ColumnExpression367.Table = Table6
        Column367.Expression = ColumnExpression367
        ColumnExpression368.ColumnName = "Is19AllMonths"
        ColumnExpression368.Table = Table6
        Column368.Expression = ColumnExpression368
        ColumnExpression369.ColumnName = "Is19Jan"
        ColumnExpression369.Table = Table6
        Column369.Expression = ColumnExpression369
        ColumnExpression370.ColumnName = "Is19Feb"
        ColumnExpression370.Table = Table6
        Column370.Expression = ColumnExpression370
        ColumnExpression371.ColumnName = "Is19Mar"
        ColumnExpression371.Table = Table6
        Column371.Expression = ColumnExpression371
        ColumnExpression372.ColumnName = "Is19April"
        ColumnExpression372.Table = Table6
        Column372.Expression = ColumnExpression372
        ColumnExpression373.ColumnName = "Is19May"
        ColumnExpression373.Table = Table6
        Column373.Expression = ColumnExpression373
        ColumnExpression374.ColumnName = "Is19June"
        ColumnExpression374.Table = Table6
        Column374.Expression = ColumnExpression374
        ColumnExpression375.ColumnName = "Is19July"
        ColumnExpression375.Table = Table6
        Column375.Expression = ColumnExpression375
        ColumnExpression376.ColumnName = "Is19Aug"
        ColumnExpression376.Table = Table6
        Column376.Expression = ColumnExpression376
        ColumnExpression377.ColumnName = "Is19Sep"
        ColumnExpression377.Table = Table6
        Column377.Expression = ColumnExpression377
        ColumnExpression378.ColumnName = "Is19Oct"
        ColumnExpression378.Table = Table6
        Column378.Expression = ColumnExpression378
        ColumnExpression379.ColumnName = "Is19Nov"
        ColumnExpression379.Table = Table6
        Column379.Expression = ColumnExpression379
        ColumnExpression380.ColumnName = "Is19Dec"
        ColumnExpression380.Table = Table6
        Column380.Expression = ColumnExpression380
        ColumnExpression381.ColumnName = "L20_FirstName"
        ColumnExpression381.Table = Table6
        Column381.Expression = ColumnExpression381
        ColumnExpression382.ColumnName = "L20_MI"
        ColumnExpression382.Table = Table6
        Column382.Expression = ColumnExpression382
        ColumnExpression383.ColumnName = "L20_LastName"
        ColumnExpression383.Table = Table6
        Column383.Expression = ColumnExpression383
        ColumnExpression384.ColumnName = "L20_Suffix"
        ColumnExpression384.Table = Table6
        Column384.Expression = ColumnExpression384
        ColumnExpression385.ColumnName = "L20_TIN"
        ColumnExpression385.Table = Table6
        Column385.Expression = ColumnExpression385
        ColumnExpression386.ColumnName = "L20_Dob"
        ColumnExpression386.Table = Table6
        Column386.Expression = ColumnExpression386
        ColumnExpression387.ColumnName = "Is20AllMonths"
        ColumnExpression387.Table = Table6
        Column387.Expression = ColumnExpression387
        ColumnExpression388.ColumnName = "Is20Jan"
        ColumnExpression388.Table = Table6
        Column388.Expression = ColumnExpression388
        ColumnExpression389.ColumnName = "Is20Feb"
        ColumnExpression389.Table = Table6
        Column389.Expression = ColumnExpression389
        ColumnExpression390.ColumnName = "Is20Mar"
        ColumnExpression390.Table = Table6
        Column390.Expression = ColumnExpression390
        ColumnExpression391.ColumnName = "Is20April"
        ColumnExpression391.Table = Table6
        Column391.Expression = ColumnExpression391
        ColumnExpression392.ColumnName = "Is20May"
        ColumnExpression392.Table = Table6
        Column392.Expression = ColumnExpression392
        ColumnExpression393.ColumnName = "Is20June"
        ColumnExpression393.Table = Table6
        Column393.Expression = ColumnExpression393
        ColumnExpression394.ColumnName = "Is20July"
        ColumnExpression394.Table = Table6
        Column394.Expression = ColumnExpression394
        ColumnExpression395.ColumnName = "Is20Aug"
        ColumnExpression395.Table = Table6
        Column395.Expression = ColumnExpression395
        ColumnExpression396.ColumnName = "Is20Sep"
        ColumnExpression396.Table = Table6
        Column396.Expression = ColumnExpression396
        ColumnExpression397.ColumnName = "Is20Oct"
        ColumnExpression397.Table = Table6
        Column397.Expression = ColumnExpression397
        ColumnExpression398.ColumnName = "Is20Nov"
        ColumnExpression398.Table = Table6
        Column398.Expression = ColumnExpression398
        ColumnExpression399.ColumnName = "Is20Dec"
        ColumnExpression399.Table = Table6
        Column399.Expression = ColumnExpression399
        ColumnExpression400.ColumnName = "L21_FirstName"
        ColumnExpression400.Table = Table6
        Column400.Expression = ColumnExpression400
        ColumnExpression401.ColumnName = "L21_MI"
        ColumnExpression401.Table = Table6
        Column401.Expression = ColumnExpression401
        ColumnExpression402.ColumnName = "L21_LastName"
        ColumnExpression402.Table = Table6
        Column402.Expression = ColumnExpression402
        ColumnExpression403.ColumnName = "L21_Suffix"
        ColumnExpression403.Table = Table6
        Column403.Expression = ColumnExpression403
        ColumnExpression404.ColumnName = "L21_TIN"
        ColumnExpression404.Table = Table6
        Column404.Expression = ColumnExpression404
        ColumnExpression405.ColumnName = "L21_Dob"
        ColumnExpression405.Table = Table6
        Column405.Expression = ColumnExpression405
        ColumnExpression406.ColumnName = "Is21AllMonths"
        ColumnExpression406.Table = Table6
        Column406.Expression = ColumnExpression406
        ColumnExpression407.ColumnName = "Is21Jan"
        ColumnExpression407.Table = Table6
        Column407.Expression = ColumnExpression407
        ColumnExpression408.ColumnName = "Is21Feb"
        ColumnExpression408.Table = Table6
        Column408.Expression = ColumnExpression408
        ColumnExpression409.ColumnName = "Is21Mar"
        ColumnExpression409.Table = Table6
        Column409.Expression = ColumnExpression409
        ColumnExpression410.ColumnName = "Is21April"
        ColumnExpression410.Table = Table6
        Column410.Expression = ColumnExpression410
        ColumnExpression411.ColumnName = "Is21May"
        ColumnExpression411.Table = Table6
        Column411.Expression = ColumnExpression411
        ColumnExpression412.ColumnName = "Is21June"
        ColumnExpression412.Table = Table6
        Column412.Expression = ColumnExpression412
        ColumnExpression413.ColumnName = "Is21July"
        ColumnExpression413.Table = Table6
        Column413.Expression = ColumnExpression413
        ColumnExpression414.ColumnName = "Is21Aug"
        ColumnExpression414.Table = Table6
        Column414.Expression = ColumnExpression414
        ColumnExpression415.ColumnName = "Is21Sep"
        ColumnExpression415.Table = Table6
        Column415.Expression = ColumnExpression415
        ColumnExpression416.ColumnName = "Is21Oct"
        ColumnExpression416.Table = Table6
        Column416.Expression = ColumnExpression416
        ColumnExpression417.ColumnName = "Is21Nov"
        ColumnExpression417.Table = Table6
        Column417.Expression = ColumnExpression417
        ColumnExpression418.ColumnName = "Is21Dec"
        ColumnExpression418.Table = Table6
        Column418.Expression = ColumnExpression418
        ColumnExpression419.ColumnName = "L22_FirstName"
        ColumnExpression419.Table = Table6
        Column419.Expression = ColumnExpression419
        ColumnExpression420.ColumnName = "L22_MI"
        ColumnExpression420.Table = Table6
        Column420.Expression = ColumnExpression420
        ColumnExpression421.ColumnName = "L22_LastName"
        ColumnExpression421.Table = Table6
        Column421.Expression = ColumnExpression421
        ColumnExpression422.ColumnName = "L22_Suffix"
        ColumnExpression422.Table = Table6
        Column422.Expression = ColumnExpression422
        ColumnExpression423.ColumnName = "L22_TIN"
        ColumnExpression423.Table = Table6
        Column423.Expression = ColumnExpression423
        ColumnExpression424.ColumnName = "L22_Dob"
        ColumnExpression424.Table = Table6
        Column424.Expression = ColumnExpression424
        ColumnExpression425.ColumnName = "Is22AllMonths"
        ColumnExpression425.Table = Table6
        Column425.Expression = ColumnExpression425
        ColumnExpression426.ColumnName = "Is22Jan"
        ColumnExpression426.Table = Table6
        Column426.Expression = ColumnExpression426
        ColumnExpression427.ColumnName = "Is22Feb"
        ColumnExpression427.Table = Table6
        Column427.Expression = ColumnExpression427
        ColumnExpression428.ColumnName = "Is22Mar"
        ColumnExpression428.Table = Table6
        Column428.Expression = ColumnExpression428
        ColumnExpression429.ColumnName = "Is22April"
        ColumnExpression429.Table = Table6
        Column429.Expression = ColumnExpression429
        ColumnExpression430.ColumnName = "Is22May"
        ColumnExpression430.Table = Table6
        Column430.Expression = ColumnExpression430
        ColumnExpression431.ColumnName = "Is22June"
        ColumnExpression431.Table = Table6
        Column431.Expression = ColumnExpression431
        ColumnExpression432.ColumnName = "Is22July"
        ColumnExpression432.Table = Table6
        Column432.Expression = ColumnExpression432
        ColumnExpression433.ColumnName = "Is22Aug"
        ColumnExpression433.Table = Table6
        Column433.Expression = ColumnExpression433
        ColumnExpression434.ColumnName = "Is22Sep"
        ColumnExpression434.Table = Table6
        Column434.Expression = ColumnExpression434
        ColumnExpression435.ColumnName = "Is22Oct"
        ColumnExpression435.Table = Table6
        Column435.Expression = ColumnExpression435
        ColumnExpression436.ColumnName = "Is22Nov"
        ColumnExpression436.Table = Table6
        Column436.Expression = ColumnExpression436
        ColumnExpression437.ColumnName = "Is22Dec"
        ColumnExpression437.Table = Table6
        Column437.Expression = ColumnExpression437
        ColumnExpression438.ColumnName = "L23_FirstName"
        ColumnExpression438.Table = Table6
        Column438.Expression = ColumnExpression438
        ColumnExpression439.ColumnName = "L23_MI"
        ColumnExpression439.Table = Table6
        Column439.Expression = ColumnExpression439
        ColumnExpression440.ColumnName = "L23_LastName"
        ColumnExpression440.Table = Table6
        Column440.Expression = ColumnExpression440
        ColumnExpression441.ColumnName = "L23_Suffix"
        ColumnExpression441.Table = Table6
        Column441.Expression = ColumnExpression441
        ColumnExpression442.ColumnName = "L23_TIN"
        ColumnExpression442.Table = Table6
        Column442.Expression = ColumnExpression442
        ColumnExpression443.ColumnName = "L23_Dob"
        ColumnExpression443.Table = Table6
        Column443.Expression = ColumnExpression443
        ColumnExpression444.ColumnName = "Is23AllMonths"
        ColumnExpression444.Table = Table6
        Column444.Expression = ColumnExpression444
        ColumnExpression445.ColumnName = "Is23Jan"
        ColumnExpression445.Table = Table6
        Column445.Expression = ColumnExpression445
        ColumnExpression446.ColumnName = "Is23Feb"
        ColumnExpression446.Table = Table6
        Column446.Expression = ColumnExpression446
        ColumnExpression447.ColumnName = "Is23Mar"
        ColumnExpression447.Table = Table6
        Column447.Expression = ColumnExpression447
        ColumnExpression448.ColumnName = "Is23April"
        ColumnExpression448.Table = Table6
        Column448.Expression = ColumnExpression448
        ColumnExpression449.ColumnName = "Is23May"
        ColumnExpression449.Table = Table6
        Column449.Expression = ColumnExpression449
        ColumnExpression450.ColumnName = "Is23June"
        ColumnExpression450.Table = Table6
        Column450.Expression = ColumnExpression450
        ColumnExpression451.ColumnName = "Is23July"
        ColumnExpression451.Table = Table6
        Column451.Expression = ColumnExpression451
        ColumnExpression452.ColumnName = "Is23Aug"
        ColumnExpression452.Table = Table6
        Column452.Expression = ColumnExpression452
        ColumnExpression453.ColumnName = "Is23Sep"
        ColumnExpression453.Table = Table6
        Column453.Expression = ColumnExpression453
        ColumnExpression454.ColumnName = "Is23Oct"
        ColumnExpression454.Table = Table6
        Column454.Expression = ColumnExpression454
        ColumnExpression455.ColumnName = "Is23Nov"
        ColumnExpression455.Table = Table6
        Column455.Expression = ColumnExpression455
        ColumnExpression456.ColumnName = "Is23Dec"
        ColumnExpression456.Table = Table6
        Column456.Expression = ColumnExpression456
        ColumnExpression457.ColumnName = "L24_FirstName"
        ColumnExpression457.Table = Table6
        Column457.Expression = ColumnExpression457
        ColumnExpression458.ColumnName = "L24_MI"
        ColumnExpression458.Table = Table6
        Column458.Expression = ColumnExpression458
        ColumnExpression459.ColumnName = "L24_LastName"
        ColumnExpression459.Table = Table6
        Column459.Expression = ColumnExpression459
        ColumnExpression460.ColumnName = "L24_Suffix"
        ColumnExpression460.Table = Table6
        Column460.Expression = ColumnExpression460
        ColumnExpression461.ColumnName = "L24_TIN"
        ColumnExpression461.Table = Table6
        Column461.Expression = ColumnExpression461
        ColumnExpression462.ColumnName = "L24_Dob"
        ColumnExpression462.Table = Table6
        Column462.Expression = ColumnExpression462
        ColumnExpression463.ColumnName = "Is24AllMonths"
        ColumnExpression463.Table = Table6
        Column463.Expression = ColumnExpression463
        ColumnExpression464.ColumnName = "Is24Jan"
        ColumnExpression464.Table = Table6
        Column464.Expression = ColumnExpression464
        ColumnExpression465.ColumnName = "Is24Feb"
        ColumnExpression465.Table = Table6
        Column465.Expression = ColumnExpression465
        ColumnExpression466.ColumnName = "Is24Mar"
        ColumnExpression466.Table = Table6
        Column466.Expression = ColumnExpression466
        ColumnExpression467.ColumnName = "Is24April"
        ColumnExpression467.Table = Table6
        Column467.Expression = ColumnExpression467
        ColumnExpression468.ColumnName = "Is24May"
        ColumnExpression468.Table = Table6
        Column468.Expression = ColumnExpression468
        ColumnExpression469.ColumnName = "Is24June"
        ColumnExpression469.Table = Table6
        Column469.Expression = ColumnExpression469
        ColumnExpression470.ColumnName = "Is24July"
        ColumnExpression470.Table = Table6
        Column470.Expression = ColumnExpression470
        ColumnExpression471.ColumnName = "Is24Aug"
        ColumnExpression471.Table = Table6
        Column471.Expression = ColumnExpression471
        ColumnExpression472.ColumnName = "Is24Sep"
        ColumnExpression472.Table = Table6
        Column472.Expression = ColumnExpression472
        ColumnExpression473.ColumnName = "Is24Oct"
        ColumnExpression473.Table = Table6
        Column473.Expression = ColumnExpression473
        ColumnExpression474.ColumnName = "Is24Nov"
        ColumnExpression474.Table = Table6
        Column474.Expression = ColumnExpression474
        ColumnExpression475.ColumnName = "Is24Dec"
        ColumnExpression475.Table = Table6
        Column475.Expression = ColumnExpression475
        ColumnExpression476.ColumnName = "L25_FirstName"
        ColumnExpression476.Table = Table6
        Column476.Expression = ColumnExpression476
        ColumnExpression477.ColumnName = "L25_MI"
        ColumnExpression477.Table = Table6
        Column477.Expression = ColumnExpression477
        ColumnExpression478.ColumnName = "L25_LastName"
        ColumnExpression478.Table = Table6
        Column478.Expression = ColumnExpression478
        ColumnExpression479.ColumnName = "L25_Suffix"
        ColumnExpression479.Table = Table6
        Column479.Expression = ColumnExpression479
        ColumnExpression480.ColumnName = "L25_TIN"
        ColumnExpression480.Table = Table6
        Column480.Expression = ColumnExpression480
        ColumnExpression481.ColumnName = "L25_Dob"
        ColumnExpression481.Table = Table6
        Column481.Expression = ColumnExpression481
        ColumnExpression482.ColumnName = "Is25AllMonths"
        ColumnExpression482.Table = Table6
        Column482.Expression = ColumnExpression482
        ColumnExpression483.ColumnName = "Is25Jan"
        ColumnExpression483.Table = Table6
        Column483.Expression = ColumnExpression483
        ColumnExpression484.ColumnName = "Is25Feb"
        ColumnExpression484.Table = Table6
        Column484.Expression = ColumnExpression484
        ColumnExpression485.ColumnName = "Is25Mar"
        ColumnExpression485.Table = Table6
        Column485.Expression = ColumnExpression485
        ColumnExpression486.ColumnName = "Is25April"
        ColumnExpression486.Table = Table6
        Column486.Expression = ColumnExpression486
        ColumnExpression487.ColumnName = "Is25May"
        ColumnExpression487.Table = Table6
        Column487.Expression = ColumnExpression487
        ColumnExpression488.ColumnName = "Is25June"
        ColumnExpression488.Table = Table6
        Column488.Expression = ColumnExpression488
        ColumnExpression489.ColumnName = "Is25July"
        ColumnExpression489.Table = Table6
        Column489.Expression = ColumnExpression489
        ColumnExpression490.ColumnName = "Is25Aug"
        ColumnExpression490.Table = Table6
        Column490.Expression = ColumnExpression490
        ColumnExpression491.ColumnName = "Is25Sep"
        ColumnExpression491.Table = Table6
        Column491.Expression = ColumnExpression491
        ColumnExpression492.ColumnName = "Is25Oct"
        ColumnExpression492.Table = Table6
        Column492.Expression = ColumnExpression492
        ColumnExpression493.ColumnName = "Is25Nov"
        ColumnExpression493.Table = Table6
        Column493.Expression = ColumnExpression493
        ColumnExpression494.ColumnName = "Is25Dec"
        ColumnExpression494.Table = Table6
        Column494.Expression = ColumnExpression494
        ColumnExpression495.ColumnName = "L26_FirstName"
        ColumnExpression495.Table = Table6
        Column495.Expression = ColumnExpression495
        ColumnExpression496.ColumnName = "L26_MI"
        ColumnExpression496.Table = Table6
        Column496.Expression = ColumnExpression496
        ColumnExpression497.ColumnName = "L26_LastName"
        ColumnExpression497.Table = Table6
        Column497.Expression = ColumnExpression497
        ColumnExpression498.ColumnName = "L26_Suffix"
        ColumnExpression498.Table = Table6
        Column498.Expression = ColumnExpression498
        ColumnExpression499.ColumnName = "L26_TIN"
        ColumnExpression499.Table = Table6
        Column499.Expression = ColumnExpression499
        ColumnExpression500.ColumnName = "L26_Dob"
        ColumnExpression500.Table = Table6
        Column500.Expression = ColumnExpression500
        ColumnExpression501.ColumnName = "Is26AllMonths"
        ColumnExpression501.Table = Table6
        Column501.Expression = ColumnExpression501
        ColumnExpression502.ColumnName = "Is26Jan"
        ColumnExpression502.Table = Table6
        Column502.Expression = ColumnExpression502
        ColumnExpression503.ColumnName = "Is26Feb"
        ColumnExpression503.Table = Table6
        Column503.Expression = ColumnExpression503
        ColumnExpression504.ColumnName = "Is26Mar"
        ColumnExpression504.Table = Table6
        Column504.Expression = ColumnExpression504
        ColumnExpression505.ColumnName = "Is26April"
        ColumnExpression505.Table = Table6
        Column505.Expression = ColumnExpression505
        ColumnExpression506.ColumnName = "Is26May"
        ColumnExpression506.Table = Table6
        Column506.Expression = ColumnExpression506
        ColumnExpression507.ColumnName = "Is26June"
        ColumnExpression507.Table = Table6
        Column507.Expression = ColumnExpression507
        ColumnExpression508.ColumnName = "Is26July"
        ColumnExpression508.Table = Table6
        Column508.Expression = ColumnExpression508
        ColumnExpression509.ColumnName = "Is26Aug"
        ColumnExpression509.Table = Table6
        Column509.Expression = ColumnExpression509
        ColumnExpression510.ColumnName = "Is26Sep"
        ColumnExpression510.Table = Table6
        Column510.Expression = ColumnExpression510
        ColumnExpression511.ColumnName = "Is26Oct"
        ColumnExpression511.Table = Table6
        Column511.Expression = ColumnExpression511
        ColumnExpression512.ColumnName = "Is26Nov"
        ColumnExpression512.Table = Table6
        Column512.Expression = ColumnExpression512
        ColumnExpression513.ColumnName = "Is26Dec"
        ColumnExpression513.Table = Table6
        Column513.Expression = ColumnExpression513
        ColumnExpression514.ColumnName = "L27_FirstName"
        ColumnExpression514.Table = Table6
        Column514.Expression = ColumnExpression514
        ColumnExpression515.ColumnName = "L27_MI"
        ColumnExpression515.Table = Table6
        Column515.Expression = ColumnExpression515
        ColumnExpression516.ColumnName = "L27_LastName"
        ColumnExpression516.Table = Table6
        Column516.Expression = ColumnExpression516
        ColumnExpression517.ColumnName = "L27_Suffix"
        ColumnExpression517.Table = Table6
        Column517.Expression = ColumnExpression517
        ColumnExpression518.ColumnName = "L27_TIN"
        ColumnExpression518.Table = Table6
        Column518.Expression = ColumnExpression518
        ColumnExpression519.ColumnName = "L27_Dob"
        ColumnExpression519.Table = Table6
        Column519.Expression = ColumnExpression519
        ColumnExpression520.ColumnName = "Is27AllMonths"
        ColumnExpression520.Table = Table6
        Column520.Expression = ColumnExpression520
        ColumnExpression521.ColumnName = "Is27Jan"
        ColumnExpression521.Table = Table6
        Column521.Expression = ColumnExpression521
        ColumnExpression522.ColumnName = "Is27Feb"
        ColumnExpression522.Table = Table6
        Column522.Expression = ColumnExpression522
        ColumnExpression523.ColumnName = "Is27Mar"
        ColumnExpression523.Table = Table6
        Column523.Expression = ColumnExpression523
        ColumnExpression524.ColumnName = "Is27April"
        ColumnExpression524.Table = Table6
        Column524.Expression = ColumnExpression524
        ColumnExpression525.ColumnName = "Is27May"
        ColumnExpression525.Table = Table6
        Column525.Expression = ColumnExpression525
        ColumnExpression526.ColumnName = "Is27June"
        ColumnExpression526.Table = Table6
        Column526.Expression = ColumnExpression526
        ColumnExpression527.ColumnName = "Is27July"
        ColumnExpression527.Table = Table6
        Column527.Expression = ColumnExpression527
        ColumnExpression528.ColumnName = "Is27Aug"
        ColumnExpression528.Table = Table6
        Column528.Expression = ColumnExpression528
        ColumnExpression529.ColumnName = "Is27Sep"
        ColumnExpression529.Table = Table6
        Column529.Expression = ColumnExpression529
        ColumnExpression530.ColumnName = "Is27Oct"
        ColumnExpression530.Table = Table6
        Column530.Expression = ColumnExpression530
        ColumnExpression531.ColumnName = "Is27Nov"
        ColumnExpression531.Table = Table6
        Column531.Expression = ColumnExpression531
        ColumnExpression532.ColumnName = "Is27Dec"
        ColumnExpression532.Table = Table6
        Column532.Expression = ColumnExpression532
        ColumnExpression533.ColumnName = "L28_FirstName"
        ColumnExpression533.Table = Table6
        Column533.Expression = ColumnExpression533
        ColumnExpression534.ColumnName = "L28_MI"
        ColumnExpression534.Table = Table6
        Column534.Expression = ColumnExpression534
        ColumnExpression535.ColumnName = "L28_LastName"
        ColumnExpression535.Table = Table6
        Column535.Expression = ColumnExpression535
        ColumnExpression536.ColumnName = "L28_Suffix"
        ColumnExpression536.Table = Table6
        Column536.Expression = ColumnExpression536
        ColumnExpression537.ColumnName = "L28_TIN"
        ColumnExpression537.Table = Table6
        Column537.Expression = ColumnExpression537
        ColumnExpression538.ColumnName = "L28_Dob"
        ColumnExpression538.Table = Table6
        Column538.Expression = ColumnExpression538
        ColumnExpression539.ColumnName = "Is28AllMonths"
        ColumnExpression539.Table = Table6
        Column539.Expression = ColumnExpression539
        ColumnExpression540.ColumnName = "Is28Jan"
        ColumnExpression540.Table = Table6
        Column540.Expression = ColumnExpression540
        ColumnExpression541.ColumnName = "Is28Feb"
        ColumnExpression541.Table = Table6
        Column541.Expression = ColumnExpression541
        ColumnExpression542.ColumnName = "Is28Mar"
        ColumnExpression542.Table = Table6
        Column542.Expression = ColumnExpression542
        ColumnExpression543.ColumnName = "Is28April"
        ColumnExpression543.Table = Table6
        Column543.Expression = ColumnExpression543
        ColumnExpression544.ColumnName = "Is28May"
        ColumnExpression544.Table = Table6
        Column544.Expression = ColumnExpression544
        ColumnExpression545.ColumnName = "Is28June"
        ColumnExpression545.Table = Table6
        Column545.Expression = ColumnExpression545
        ColumnExpression546.ColumnName = "Is28July"
        ColumnExpression546.Table = Table6
        Column546.Expression = ColumnExpression546
        ColumnExpression547.ColumnName = "Is28Aug"
        ColumnExpression547.Table = Table6
        Column547.Expression = ColumnExpression547
        ColumnExpression548.ColumnName = "Is28Sep"
        ColumnExpression548.Table = Table6
        Column548.Expression = ColumnExpression548
        ColumnExpression549.ColumnName = "Is28Oct"
        ColumnExpression549.Table = Table6
        Column549.Expression = ColumnExpression549
        ColumnExpression550.ColumnName = "Is28Nov"
        ColumnExpression550.Table = Table6
        Column550.Expression = ColumnExpression550
        ColumnExpression551.ColumnName = "Is28Dec"
        ColumnExpression551.Table = Table6
        Column551.Expression = ColumnExpression551
        ColumnExpression552.ColumnName = "L29_FirstName"
        ColumnExpression552.Table = Table6
        Column552.Expression = ColumnExpression552
        ColumnExpression553.ColumnName = "L29_MI"
        ColumnExpression553.Table = Table6
        Column553.Expression = ColumnExpression553
        ColumnExpression554.ColumnName = "L29_LastName"
        ColumnExpression554.Table = Table6
        Column554.Expression = ColumnExpression554
        ColumnExpression555.ColumnName = "L29_Suffix"
        ColumnExpression555.Table = Table6
        Column555.Expression = ColumnExpression555
        ColumnExpression556.ColumnName = "L29_TIN"
        ColumnExpression556.Table = Table6
        Column556.Expression = ColumnExpression556
        ColumnExpression557.ColumnName = "L29_Dob"
        ColumnExpression557.Table = Table6
        Column557.Expression = ColumnExpression557
        ColumnExpression558.ColumnName = "Is29AllMonths"
        ColumnExpression558.Table = Table6
        Column558.Expression = ColumnExpression558
        ColumnExpression559.ColumnName = "Is29Jan"
        ColumnExpression559.Table = Table6
        Column559.Expression = ColumnExpression559
        ColumnExpression560.ColumnName = "Is29Feb"
        ColumnExpression560.Table = Table6
        Column560.Expression = ColumnExpression560
        ColumnExpression561.ColumnName = "Is29Mar"
        ColumnExpression561.Table = Table6
        Column561.Expression = ColumnExpression561
        ColumnExpression562.ColumnName = "Is29April"
        ColumnExpression562.Table = Table6
        Column562.Expression = ColumnExpression562
        ColumnExpression563.ColumnName = "Is29May"
        ColumnExpression563.Table = Table6
        Column563.Expression = ColumnExpression563
        ColumnExpression564.ColumnName = "Is29June"
        ColumnExpression564.Table = Table6
        Column564.Expression = ColumnExpression564
        ColumnExpression565.ColumnName = "Is29July"
        ColumnExpression565.Table = Table6
        Column565.Expression = ColumnExpression565
        ColumnExpression566.ColumnName = "Is29Aug"
        ColumnExpression566.Table = Table6
        Column566.Expression = ColumnExpression566
        ColumnExpression567.ColumnName = "Is29Sep"
        ColumnExpression567.Table = Table6
        Column567.Expression = ColumnExpression567
        ColumnExpression568.ColumnName = "Is29Oct"
        ColumnExpression568.Table = Table6
        Column568.Expression = ColumnExpression568
        ColumnExpression569.ColumnName = "Is29Nov"
        ColumnExpression569.Table = Table6
        Column569.Expression = ColumnExpression569
        ColumnExpression570.ColumnName = "Is29Dec"
        ColumnExpression570.Table = Table6
        Column570.Expression = ColumnExpression570
        ColumnExpression571.ColumnName = "L30_FirstName"
        ColumnExpression571.Table = Table6
        Column571.Expression = ColumnExpression571
        ColumnExpression572.ColumnName = "L30_MI"
        ColumnExpression572.Table = Table6
        Column572.Expression = ColumnExpression572
        ColumnExpression573.ColumnName = "L30_LastName"
        ColumnExpression573.Table = Table6
        Column573.Expression = ColumnExpression573
        ColumnExpression574.ColumnName = "L30_Suffix"
        ColumnExpression574.Table = Table6
        Column574.Expression = ColumnExpression574
        ColumnExpression575.ColumnName = "L30_TIN"
        ColumnExpression575.Table = Table6
        Column575.Expression = ColumnExpression575
        ColumnExpression576.ColumnName = "L30_Dob"
        ColumnExpression576.Table = Table6
        Column576.Expression = ColumnExpression576
        ColumnExpression577.ColumnName = "Is30AllMonths"
        ColumnExpression577.Table = Table6
        Column577.Expression = ColumnExpression577
        ColumnExpression578.ColumnName = "Is30Jan"
        ColumnExpression578.Table = Table6
        Column578.Expression = ColumnExpression578
        ColumnExpression579.ColumnName = "Is30Feb"
        ColumnExpression579.Table = Table6
        Column579.Expression = ColumnExpression579
        ColumnExpression580.ColumnName = "Is30Mar"
        ColumnExpression580.Table = Table6
        Column580.Expression = ColumnExpression580
        ColumnExpression581.ColumnName = "Is30April"
        ColumnExpression581.Table = Table6
        Column581.Expression = ColumnExpression581
        ColumnExpression582.ColumnName = "Is30May"
        ColumnExpression582.Table = Table6
        Column582.Expression = ColumnExpression582
        ColumnExpression583.ColumnName = "Is30June"
        ColumnExpression583.Table = Table6
        Column583.Expression = ColumnExpression583
        ColumnExpression584.ColumnName = "Is30July"
        ColumnExpression584.Table = Table6
        Column584.Expression = ColumnExpression584
        ColumnExpression585.ColumnName = "Is30Aug"
        ColumnExpression585.Table = Table6
        Column585.Expression = ColumnExpression585
        ColumnExpression586.ColumnName = "Is30Sep"
        ColumnExpression586.Table = Table6
        Column586.Expression = ColumnExpression586
        ColumnExpression587.ColumnName = "Is30Oct"
        ColumnExpression587.Table = Table6
        Column587.Expression = ColumnExpression587
        ColumnExpression588.ColumnName = "Is30Nov"
        ColumnExpression588.Table = Table6
        Column588.Expression = ColumnExpression588
        ColumnExpression589.ColumnName = "Is30Dec"
        ColumnExpression589.Table = Table6
        Column589.Expression = ColumnExpression589
        ColumnExpression590.ColumnName = "IsVoid"
        ColumnExpression590.Table = Table6
        Column590.Expression = ColumnExpression590
        ColumnExpression591.ColumnName = "IsCorrected"
        ColumnExpression591.Table = Table6
        Column591.Expression = ColumnExpression591
        ColumnExpression592.ColumnName = "IsPrinted"
        ColumnExpression592.Table = Table6
        Column592.Expression = ColumnExpression592
        ColumnExpression593.ColumnName = "ClientId"
        ColumnExpression593.Table = Table6
        Column593.Expression = ColumnExpression593
        ColumnExpression594.ColumnName = "IsCalviTro"
        ColumnExpression594.Table = Table6
        Column594.Expression = ColumnExpression594
        ColumnExpression595.ColumnName = "IdTax"
        ColumnExpression595.Table = Table6
        Column595.Expression = ColumnExpression595
        ColumnExpression596.ColumnName = "IsFinished"
        ColumnExpression596.Table = Table6
        Column596.Expression = ColumnExpression596
        SelectQuery6.Columns.Add(Column264)
        SelectQuery6.Columns.Add(Column265)
        SelectQuery6.Columns.Add(Column266)
        SelectQuery6.Columns.Add(Column267)
        SelectQuery6.Columns.Add(Column268)
        SelectQuery6.Columns.Add(Column269)
        SelectQuery6.Columns.Add(Column270)
        SelectQuery6.Columns.Add(Column271)
        SelectQuery6.Columns.Add(Column272)
        SelectQuery6.Columns.Add(Column273)
        SelectQuery6.Columns.Add(Column274)
        SelectQuery6.Columns.Add(Column275)
        SelectQuery6.Columns.Add(Column276)
        SelectQuery6.Columns.Add(Column277)
        SelectQuery6.Columns.Add(Column278)
        SelectQuery6.Columns.Add(Column279)
        SelectQuery6.Columns.Add(Column280)
        SelectQuery6.Columns.Add(Column281)
        SelectQuery6.Columns.Add(Column282)
        SelectQuery6.Columns.Add(Column283)
        SelectQuery6.Columns.Add(Column284)
        SelectQuery6.Columns.Add(Column285)
        SelectQuery6.Columns.Add(Column286)
        SelectQuery6.Columns.Add(Column287)
        SelectQuery6.Columns.Add(Column288)
        SelectQuery6.Columns.Add(Column289)
        SelectQuery6.Columns.Add(Column290)
        SelectQuery6.Columns.Add(Column291)
        SelectQuery6.Columns.Add(Column292)
        SelectQuery6.Columns.Add(Column293)
        SelectQuery6.Columns.Add(Column294)
        SelectQuery6.Columns.Add(Column295)
        SelectQuery6.Columns.Add(Column296)
        SelectQuery6.Columns.Add(Column297)
        SelectQuery6.Columns.Add(Column298)
        SelectQuery6.Columns.Add(Column299)
        SelectQuery6.Columns.Add(Column300)
        SelectQuery6.Columns.Add(Column301)
        SelectQuery6.Columns.Add(Column302)
        SelectQuery6.Columns.Add(Column303)
        SelectQuery6.Columns.Add(Column304)
        SelectQuery6.Columns.Add(Column305)
        SelectQuery6.Columns.Add(Column306)
        SelectQuery6.Columns.Add(Column307)
        SelectQuery6.Columns.Add(Column308)
        SelectQuery6.Columns.Add(Column309)
        SelectQuery6.Columns.Add(Column310)
        SelectQuery6.Columns.Add(Column311)
        SelectQuery6.Columns.Add(Column312)
        SelectQuery6.Columns.Add(Column313)
        SelectQuery6.Columns.Add(Column314)
        SelectQuery6.Columns.Add(Column315)
        SelectQuery6.Columns.Add(Column316)
        SelectQuery6.Columns.Add(Column317)
        SelectQuery6.Columns.Add(Column318)
        SelectQuery6.Columns.Add(Column319)
        SelectQuery6.Columns.Add(Column320)
        SelectQuery6.Columns.Add(Column321)
        SelectQuery6.Columns.Add(Column322)
        SelectQuery6.Columns.Add(Column323)
        SelectQuery6.Columns.Add(Column324)
        SelectQuery6.Columns.Add(Column325)
        SelectQuery6.Columns.Add(Column326)
        SelectQuery6.Columns.Add(Column327)
        SelectQuery6.Columns.Add(Column328)
        SelectQuery6.Columns.Add(Column329)
        SelectQuery6.Columns.Add(Column330)
        SelectQuery6.Columns.Add(Column331)
        SelectQuery6.Columns.Add(Column332)
        SelectQuery6.Columns.Add(Column333)
        SelectQuery6.Columns.Add(Column334)
        SelectQuery6.Columns.Add(Column335)
        SelectQuery6.Columns.Add(Column336)
        SelectQuery6.Columns.Add(Column337)
        SelectQuery6.Columns.Add(Column338)
        SelectQuery6.Columns.Add(Column339)
        SelectQuery6.Columns.Add(Column340)
        SelectQuery6.Columns.Add(Column341)
        SelectQuery6.Columns.Add(Column342)
        SelectQuery6.Columns.Add(Column343)
        SelectQuery6.Columns.Add(Column344)
        SelectQuery6.Columns.Add(Column345)
        SelectQuery6.Columns.Add(Column346)
        SelectQuery6.Columns.Add(Column347)
        SelectQuery6.Columns.Add(Column348)
        SelectQuery6.Columns.Add(Column349)
        SelectQuery6.Columns.Add(Column350)
        SelectQuery6.Columns.Add(Column351)
        SelectQuery6.Columns.Add(Column352)
        SelectQuery6.Columns.Add(Column353)
        SelectQuery6.Columns.Add(Column354)
        SelectQuery6.Columns.Add(Column355)
        SelectQuery6.Columns.Add(Column356)
        SelectQuery6.Columns.Add(Column357)
        SelectQuery6.Columns.Add(Column358)
        SelectQuery6.Columns.Add(Column359)
        SelectQuery6.Columns.Add(Column360)
        SelectQuery6.Columns.Add(Column361)
        SelectQuery6.Columns.Add(Column362)
        SelectQuery6.Columns.Add(Column363)
        SelectQuery6.Columns.Add(Column364)
        SelectQuery6.Columns.Add(Column365)
        SelectQuery6.Columns.Add(Column366)
        SelectQuery6.Columns.Add(Column367)
        SelectQuery6.Columns.Add(Column368)
        SelectQuery6.Columns.Add(Column369)
        SelectQuery6.Columns.Add(Column370)
        SelectQuery6.Columns.Add(Column371)
        SelectQuery6.Columns.Add(Column372)
        SelectQuery6.Columns.Add(Column373)
        SelectQuery6.Columns.Add(Column374)
        SelectQuery6.Columns.Add(Column375)
        SelectQuery6.Columns.Add(Column376)
        SelectQuery6.Columns.Add(Column377)
        SelectQuery6.Columns.Add(Column378)
        SelectQuery6.Columns.Add(Column379)
        SelectQuery6.Columns.Add(Column380)
        SelectQuery6.Columns.Add(Column381)
        SelectQuery6.Columns.Add(Column382)
        SelectQuery6.Columns.Add(Column383)
        SelectQuery6.Columns.Add(Column384)
        SelectQuery6.Columns.Add(Column385)
        SelectQuery6.Columns.Add(Column386)
        SelectQuery6.Columns.Add(Column387)
        SelectQuery6.Columns.Add(Column388)
        SelectQuery6.Columns.Add(Column389)
        SelectQuery6.Columns.Add(Column390)
        SelectQuery6.Columns.Add(Column391)
        SelectQuery6.Columns.Add(Column392)
        SelectQuery6.Columns.Add(Column393)
        SelectQuery6.Columns.Add(Column394)
        SelectQuery6.Columns.Add(Column395)
        SelectQuery6.Columns.Add(Column396)
        SelectQuery6.Columns.Add(Column397)
        SelectQuery6.Columns.Add(Column398)
        SelectQuery6.Columns.Add(Column399)
        SelectQuery6.Columns.Add(Column400)
        SelectQuery6.Columns.Add(Column401)
        SelectQuery6.Columns.Add(Column402)
        SelectQuery6.Columns.Add(Column403)
        SelectQuery6.Columns.Add(Column404)
        SelectQuery6.Columns.Add(Column405)
        SelectQuery6.Columns.Add(Column406)
        SelectQuery6.Columns.Add(Column407)
        SelectQuery6.Columns.Add(Column408)
        SelectQuery6.Columns.Add(Column409)
        SelectQuery6.Columns.Add(Column410)
        SelectQuery6.Columns.Add(Column411)
        SelectQuery6.Columns.Add(Column412)
        SelectQuery6.Columns.Add(Column413)
        SelectQuery6.Columns.Add(Column414)
        SelectQuery6.Columns.Add(Column415)
        SelectQuery6.Columns.Add(Column416)
        SelectQuery6.Columns.Add(Column417)
        SelectQuery6.Columns.Add(Column418)
        SelectQuery6.Columns.Add(Column419)
        SelectQuery6.Columns.Add(Column420)
        SelectQuery6.Columns.Add(Column421)
        SelectQuery6.Columns.Add(Column422)
        SelectQuery6.Columns.Add(Column423)
        SelectQuery6.Columns.Add(Column424)
        SelectQuery6.Columns.Add(Column425)
        SelectQuery6.Columns.Add(Column426)
        SelectQuery6.Columns.Add(Column427)
        SelectQuery6.Columns.Add(Column428)
        SelectQuery6.Columns.Add(Column429)
        SelectQuery6.Columns.Add(Column430)
        SelectQuery6.Columns.Add(Column431)
        SelectQuery6.Columns.Add(Column432)
        SelectQuery6.Columns.Add(Column433)
        SelectQuery6.Columns.Add(Column434)
        SelectQuery6.Columns.Add(Column435)
        SelectQuery6.Columns.Add(Column436)
        SelectQuery6.Columns.Add(Column437)
        SelectQuery6.Columns.Add(Column438)
        SelectQuery6.Columns.Add(Column439)
        SelectQuery6.Columns.Add(Column440)
        SelectQuery6.Columns.Add(Column441)
        SelectQuery6.Columns.Add(Column442)
        SelectQuery6.Columns.Add(Column443)
        SelectQuery6.Columns.Add(Column444)
        SelectQuery6.Columns.Add(Column445)
        SelectQuery6.Columns.Add(Column446)
        SelectQuery6.Columns.Add(Column447)
        SelectQuery6.Columns.Add(Column448)
        SelectQuery6.Columns.Add(Column449)
        SelectQuery6.Columns.Add(Column450)
        SelectQuery6.Columns.Add(Column451)
        SelectQuery6.Columns.Add(Column452)
        SelectQuery6.Columns.Add(Column453)
        SelectQuery6.Columns.Add(Column454)
        SelectQuery6.Columns.Add(Column455)
        SelectQuery6.Columns.Add(Column456)
        SelectQuery6.Columns.Add(Column457)
        SelectQuery6.Columns.Add(Column458)
        SelectQuery6.Columns.Add(Column459)
        SelectQuery6.Columns.Add(Column460)
        SelectQuery6.Columns.Add(Column461)
        SelectQuery6.Columns.Add(Column462)
        SelectQuery6.Columns.Add(Column463)
        SelectQuery6.Columns.Add(Column464)
        SelectQuery6.Columns.Add(Column465)
        SelectQuery6.Columns.Add(Column466)
        SelectQuery6.Columns.Add(Column467)
        SelectQuery6.Columns.Add(Column468)
        SelectQuery6.Columns.Add(Column469)
        SelectQuery6.Columns.Add(Column470)
        SelectQuery6.Columns.Add(Column471)
        SelectQuery6.Columns.Add(Column472)
        SelectQuery6.Columns.Add(Column473)
        SelectQuery6.Columns.Add(Column474)
        SelectQuery6.Columns.Add(Column475)
        SelectQuery6.Columns.Add(Column476)
        SelectQuery6.Columns.Add(Column477)
        SelectQuery6.Columns.Add(Column478)
        SelectQuery6.Columns.Add(Column479)
        SelectQuery6.Columns.Add(Column480)
        SelectQuery6.Columns.Add(Column481)
        SelectQuery6.Columns.Add(Column482)
        SelectQuery6.Columns.Add(Column483)
        SelectQuery6.Columns.Add(Column484)
        SelectQuery6.Columns.Add(Column485)
        SelectQuery6.Columns.Add(Column486)
        SelectQuery6.Columns.Add(Column487)
        SelectQuery6.Columns.Add(Column488)
        SelectQuery6.Columns.Add(Column489)
        SelectQuery6.Columns.Add(Column490)
        SelectQuery6.Columns.Add(Column491)
        SelectQuery6.Columns.Add(Column492)
        SelectQuery6.Columns.Add(Column493)
        SelectQuery6.Columns.Add(Column494)
        SelectQuery6.Columns.Add(Column495)
        SelectQuery6.Columns.Add(Column496)
        SelectQuery6.Columns.Add(Column497)
        SelectQuery6.Columns.Add(Column498)
        SelectQuery6.Columns.Add(Column499)
        SelectQuery6.Columns.Add(Column500)
        SelectQuery6.Columns.Add(Column501)
        SelectQuery6.Columns.Add(Column502)
        SelectQuery6.Columns.Add(Column503)
        SelectQuery6.Columns.Add(Column504)
        SelectQuery6.Columns.Add(Column505)
        SelectQuery6.Columns.Add(Column506)
        SelectQuery6.Columns.Add(Column507)
        SelectQuery6.Columns.Add(Column508)
        SelectQuery6.Columns.Add(Column509)
        SelectQuery6.Columns.Add(Column510)
        SelectQuery6.Columns.Add(Column511)
        SelectQuery6.Columns.Add(Column512)
        SelectQuery6.Columns.Add(Column513)
        SelectQuery6.Columns.Add(Column514)
        SelectQuery6.Columns.Add(Column515)
        SelectQuery6.Columns.Add(Column516)
        SelectQuery6.Columns.Add(Column517)
        SelectQuery6.Columns.Add(Column518)
        SelectQuery6.Columns.Add(Column519)
        SelectQuery6.Columns.Add(Column520)
        SelectQuery6.Columns.Add(Column521)
        SelectQuery6.Columns.Add(Column522)
        SelectQuery6.Columns.Add(Column523)
        SelectQuery6.Columns.Add(Column524)
        SelectQuery6.Columns.Add(Column525)
        SelectQuery6.Columns.Add(Column526)
        SelectQuery6.Columns.Add(Column527)
        SelectQuery6.Columns.Add(Column528)
        SelectQuery6.Columns.Add(Column529)
        SelectQuery6.Columns.Add(Column530)
        SelectQuery6.Columns.Add(Column531)
        SelectQuery6.Columns.Add(Column532)
        SelectQuery6.Columns.Add(Column533)
        SelectQuery6.Columns.Add(Column534)
        SelectQuery6.Columns.Add(Column535)
        SelectQuery6.Columns.Add(Column536)
        SelectQuery6.Columns.Add(Column537)
        SelectQuery6.Columns.Add(Column538)
        SelectQuery6.Columns.Add(Column539)
        SelectQuery6.Columns.Add(Column540)
        SelectQuery6.Columns.Add(Column541)
        SelectQuery6.Columns.Add(Column542)
        SelectQuery6.Columns.Add(Column543)
        SelectQuery6.Columns.Add(Column544)
        SelectQuery6.Columns.Add(Column545)
        SelectQuery6.Columns.Add(Column546)
        SelectQuery6.Columns.Add(Column547)
        SelectQuery6.Columns.Add(Column548)
        SelectQuery6.Columns.Add(Column549)
        SelectQuery6.Columns.Add(Column550)
        SelectQuery6.Columns.Add(Column551)
        SelectQuery6.Columns.Add(Column552)
        SelectQuery6.Columns.Add(Column553)
        SelectQuery6.Columns.Add(Column554)
        SelectQuery6.Columns.Add(Column555)
        SelectQuery6.Columns.Add(Column556)
        SelectQuery6.Columns.Add(Column557)
        SelectQuery6.Columns.Add(Column558)
        SelectQuery6.Columns.Add(Column559)
        SelectQuery6.Columns.Add(Column560)
        SelectQuery6.Columns.Add(Column561)
        SelectQuery6.Columns.Add(Column562)
        SelectQuery6.Columns.Add(Column563)
        SelectQuery6.Columns.Add(Column564)
        SelectQuery6.Columns.Add(Column565)
        SelectQuery6.Columns.Add(Column566)
        SelectQuery6.Columns.Add(Column567)
        SelectQuery6.Columns.Add(Column568)
        SelectQuery6.Columns.Add(Column569)
        SelectQuery6.Columns.Add(Column570)
        SelectQuery6.Columns.Add(Column571)
        SelectQuery6.Columns.Add(Column572)
        SelectQuery6.Columns.Add(Column573)
        SelectQuery6.Columns.Add(Column574)
        SelectQuery6.Columns.Add(Column575)
        SelectQuery6.Columns.Add(Column576)
        SelectQuery6.Columns.Add(Column577)
        SelectQuery6.Columns.Add(Column578)
        SelectQuery6.Columns.Add(Column579)
        SelectQuery6.Columns.Add(Column580)
        SelectQuery6.Columns.Add(Column581)
        SelectQuery6.Columns.Add(Column582)
        SelectQuery6.Columns.Add(Column583)
        SelectQuery6.Columns.Add(Column584)
        SelectQuery6.Columns.Add(Column585)
        SelectQuery6.Columns.Add(Column586)
        SelectQuery6.Columns.Add(Column587)
        SelectQuery6.Columns.Add(Column588)
        SelectQuery6.Columns.Add(Column589)
        SelectQuery6.Columns.Add(Column590)
        SelectQuery6.Columns.Add(Column591)
        SelectQuery6.Columns.Add(Column592)
        SelectQuery6.Columns.Add(Column593)
        SelectQuery6.Columns.Add(Column594)
        SelectQuery6.Columns.Add(Column595)
        SelectQuery6.Columns.Add(Column596)
        CType(SelectQuery6, DevExpress.DataAccess.Sql.SqlQuery).Name = "viewForm1095CPerRecipientPerFiler"
        SelectQuery6.Tables.Add(Table6)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery6})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.GroupFooter1, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 37, 35)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
