#Region "Imports "


#End Region

''' <summary>
''' Module members are shared, so each Wpqr field has one copy for the whole program. A value set on
''' one form is what every other form reads until it is overwritten.
''' </summary>
Friend Module Module2

#Region "NSPE"


    ''' <summary>
    ''' Each field is Nothing until assigned. Concatenation treats Nothing as empty, but calling a
    ''' member such as Length on it throws.
    ''' </summary>
    Public Wpqr1, Wpqr2, Wpqr3, Wpqr4, Wpqr5, Wpqr6, Wpqr7, Wpqr8, Wpqr9, Wpqr10, Wpqr11, Wpqr12, Wpqr13, Wpqr14, Wpqr15, Wpqr16, Wpqr17, Wpqr18, Wpqr19, Wpqr20, Wpqr21, Wpqr22, Wpqr23, Wpqr24, Wpqr25, Wpqr26, Wpqr27, Wpqr28, Wpqr29, Wpqr30, Wpqr31, Wpqr32, Wpqr33, Wpqr34, Wpqr35, Wpqr36, Wpqr37, Wpqr38, Wpqr39, Wpqr40, Wpqr41, Wpqr42, Wpqr43, Wpqr44, Wpqr45, Wpqr46, Wpqr47, Wpqr48, Wpqr49, Wpqr50, Wpqr51, Wpqr52, Wpqr53, Wpqr54, Wpqr55, Wpqr56, Wpqr57, Wpqr58, Wpqr59, Wpqr60, Wpqr61, Wpqr62, Wpqr63, Wpqr64, Wpqr65, Wpqr66, Wpqr67, Wpqr68, Wpqr69, Wpqr70, Wpqr71, Wpqr72, Wpqr73, Wpqr74, Wpqr75, Wpqr76, Wpqr77, Wpqr78, Wpqr79, Wpqr80, Wpqr81, Wpqr82, Wpqr83, Wpqr84, Wpqr85, Wpqr86, Wpqr87, Wpqr88, Wpqr89, Wpqr90, Wpqr91, Wpqr92, Wpqr93, Wpqr94, Wpqr95, Wpqr96, Wpqr97, Wpqr98, Wpqr99, Wpqr100, Wpqr101, Wpqr102, Wpqr103, Wpqr104, Wpqr105, Wpqr106, Wpqr107, Wpqr108, Wpqr109, Wpqr110, Wpqr111, Wpqr112, Wpqr113, Wpqr114, Wpqr115, Wpqr116, Wpqr117, Wpqr118, Wpqr119, Wpqr120, Wpqr121, Wpqr122 As String
    ''' <summary>
    ''' This continues the numbering to form a single run from Wpqr1 to Wpqr250. They are separate
    ''' fields rather than an array, so each is reached only by its name.
    ''' </summary>
    Public Wpqr123, Wpqr124, Wpqr125, Wpqr126, Wpqr127, Wpqr128, Wpqr129, Wpqr130, Wpqr131, Wpqr132, Wpqr133, Wpqr134, Wpqr135, Wpqr136, Wpqr137, Wpqr138, Wpqr139, Wpqr140, Wpqr141, Wpqr142, Wpqr143, Wpqr144, Wpqr145, Wpqr146, Wpqr147, Wpqr148, Wpqr149, Wpqr150, Wpqr151, Wpqr152, Wpqr153, Wpqr154, Wpqr155, Wpqr156, Wpqr157, Wpqr158, Wpqr159, Wpqr160, Wpqr161, Wpqr162, Wpqr163, Wpqr164, Wpqr165, Wpqr166, Wpqr167, Wpqr168, Wpqr169, Wpqr170, Wpqr171, Wpqr172, Wpqr173, Wpqr174, Wpqr175, Wpqr176, Wpqr177, Wpqr178, Wpqr179, Wpqr180, Wpqr181, Wpqr182, Wpqr183, Wpqr184, Wpqr185, Wpqr186, Wpqr187, Wpqr188, Wpqr189, Wpqr190, Wpqr191, Wpqr192, Wpqr193, Wpqr194, Wpqr195, Wpqr196, Wpqr197, Wpqr198, Wpqr199, Wpqr200, Wpqr201, Wpqr202, Wpqr203, Wpqr204, Wpqr205, Wpqr206, Wpqr207, Wpqr208, Wpqr209, Wpqr210, Wpqr211, Wpqr212, Wpqr213, Wpqr214, Wpqr215, Wpqr216, Wpqr217, Wpqr218, Wpqr219, Wpqr220, Wpqr221, Wpqr222, Wpqr223, Wpqr224, Wpqr225, Wpqr226, Wpqr227, Wpqr228, Wpqr229, Wpqr230, Wpqr231, Wpqr232, Wpqr233, Wpqr234, Wpqr235, Wpqr236, Wpqr237, Wpqr238, Wpqr239, Wpqr240, Wpqr241, Wpqr242, Wpqr243, Wpqr244, Wpqr245, Wpqr246, Wpqr247, Wpqr248, Wpqr249, Wpqr250 As String
#End Region

End Module
